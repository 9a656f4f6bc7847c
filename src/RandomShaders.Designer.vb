<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RandomShaders
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tmr_SceneCaptureStartWait = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_SceenCaptureDelay = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_ClipChange = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_PushClipChanges = New System.Windows.Forms.Label()
        Me.btn_SceneCaptures = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'tmr_SceneCaptureStartWait
        '
        Me.tmr_SceneCaptureStartWait.Interval = 2000
        '
        'tmr_SceenCaptureDelay
        '
        '
        'tmr_ClipChange
        '
        Me.tmr_ClipChange.Interval = 10000
        '
        'lbl_PushClipChanges
        '
        Me.lbl_PushClipChanges.AutoSize = True
        Me.lbl_PushClipChanges.ForeColor = System.Drawing.Color.Maroon
        Me.lbl_PushClipChanges.Location = New System.Drawing.Point(12, 44)
        Me.lbl_PushClipChanges.Name = "lbl_PushClipChanges"
        Me.lbl_PushClipChanges.Size = New System.Drawing.Size(84, 13)
        Me.lbl_PushClipChanges.TabIndex = 1
        Me.lbl_PushClipChanges.Text = "Push Clips False"
        Me.lbl_PushClipChanges.Visible = False
        '
        'btn_SceneCaptures
        '
        Me.btn_SceneCaptures.Location = New System.Drawing.Point(12, 12)
        Me.btn_SceneCaptures.Name = "btn_SceneCaptures"
        Me.btn_SceneCaptures.Size = New System.Drawing.Size(150, 24)
        Me.btn_SceneCaptures.TabIndex = 0
        Me.btn_SceneCaptures.Text = "Scene Capture Settings"
        Me.ToolTip1.SetToolTip(Me.btn_SceneCaptures, "Opens the Scene Capture Settings.")
        Me.btn_SceneCaptures.UseVisualStyleBackColor = True
        '
        'RandomShaders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 200)
        Me.Controls.Add(Me.lbl_PushClipChanges)
        Me.Controls.Add(Me.btn_SceneCaptures)
        Me.Name = "RandomShaders"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RandomShaders"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tmr_SceneCaptureStartWait As System.Windows.Forms.Timer
    Friend WithEvents tmr_SceenCaptureDelay As System.Windows.Forms.Timer
    Friend WithEvents tmr_ClipChange As System.Windows.Forms.Timer
    Friend WithEvents lbl_PushClipChanges As System.Windows.Forms.Label
    Friend WithEvents btn_SceneCaptures As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
