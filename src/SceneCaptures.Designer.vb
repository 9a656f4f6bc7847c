<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SceneCaptures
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SceneCaptures))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tb_CID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tb_CMAX = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tb_CPS = New System.Windows.Forms.TextBox()
        Me.btn_Use = New System.Windows.Forms.Button()
        Me.gb_SceneParameters = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tb_ClipChageInterval = New System.Windows.Forms.TextBox()
        Me.cb_ClipChange = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tb_ms = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tb_ccms = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.gb_ClipParameters = New System.Windows.Forms.GroupBox()
        Me.ToolTipSC = New System.Windows.Forms.ToolTip(Me.components)
        Me.gb_SceneParameters.SuspendLayout()
        Me.gb_ClipParameters.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Initial Capture Delay"
        '
        'tb_CID
        '
        Me.tb_CID.Location = New System.Drawing.Point(6, 29)
        Me.tb_CID.Name = "tb_CID"
        Me.tb_CID.Size = New System.Drawing.Size(45, 20)
        Me.tb_CID.TabIndex = 1
        Me.ToolTipSC.SetToolTip(Me.tb_CID, "Wait Time befor the 1st Scene Capture is Taken")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Number of Captures to take"
        '
        'tb_CMAX
        '
        Me.tb_CMAX.Location = New System.Drawing.Point(6, 71)
        Me.tb_CMAX.Name = "tb_CMAX"
        Me.tb_CMAX.Size = New System.Drawing.Size(45, 20)
        Me.tb_CMAX.TabIndex = 3
        Me.ToolTipSC.SetToolTip(Me.tb_CMAX, "How Many Scene captures to Take after the Scene Changes.")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Captures Per Second"
        '
        'tb_CPS
        '
        Me.tb_CPS.Location = New System.Drawing.Point(6, 113)
        Me.tb_CPS.Name = "tb_CPS"
        Me.tb_CPS.Size = New System.Drawing.Size(45, 20)
        Me.tb_CPS.TabIndex = 5
        Me.ToolTipSC.SetToolTip(Me.tb_CPS, resources.GetString("tb_CPS.ToolTip"))
        '
        'btn_Use
        '
        Me.btn_Use.Location = New System.Drawing.Point(167, 22)
        Me.btn_Use.Name = "btn_Use"
        Me.btn_Use.Size = New System.Drawing.Size(42, 24)
        Me.btn_Use.TabIndex = 6
        Me.btn_Use.Text = "Use"
        Me.ToolTipSC.SetToolTip(Me.btn_Use, "Click to USE the Setting Changes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Checking th" & _
                "e Push Clips CheckBox is Automatic." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It Enables Pushing Clip Changes with the Current " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clip Change Delay.")
        Me.btn_Use.UseVisualStyleBackColor = True
        '
        'gb_SceneParameters
        '
        Me.gb_SceneParameters.Controls.Add(Me.cb_ClipChange)
        Me.gb_SceneParameters.Controls.Add(Me.Label5)
        Me.gb_SceneParameters.Controls.Add(Me.Label4)
        Me.gb_SceneParameters.Controls.Add(Me.tb_ms)
        Me.gb_SceneParameters.Controls.Add(Me.Label1)
        Me.gb_SceneParameters.Controls.Add(Me.btn_Use)
        Me.gb_SceneParameters.Controls.Add(Me.tb_CID)
        Me.gb_SceneParameters.Controls.Add(Me.tb_CPS)
        Me.gb_SceneParameters.Controls.Add(Me.Label2)
        Me.gb_SceneParameters.Controls.Add(Me.Label3)
        Me.gb_SceneParameters.Controls.Add(Me.tb_CMAX)
        Me.gb_SceneParameters.Location = New System.Drawing.Point(7, 8)
        Me.gb_SceneParameters.Name = "gb_SceneParameters"
        Me.gb_SceneParameters.Size = New System.Drawing.Size(230, 166)
        Me.gb_SceneParameters.TabIndex = 7
        Me.gb_SceneParameters.TabStop = False
        Me.gb_SceneParameters.Text = "Scene Capture Settings"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Clip Change Interval"
        '
        'tb_ClipChageInterval
        '
        Me.tb_ClipChageInterval.Location = New System.Drawing.Point(5, 40)
        Me.tb_ClipChageInterval.Name = "tb_ClipChageInterval"
        Me.tb_ClipChageInterval.Size = New System.Drawing.Size(45, 20)
        Me.tb_ClipChageInterval.TabIndex = 11
        Me.tb_ClipChageInterval.Text = "10"
        Me.ToolTipSC.SetToolTip(Me.tb_ClipChageInterval, "Clip Change Push Delay.")
        '
        'cb_ClipChange
        '
        Me.cb_ClipChange.AutoSize = True
        Me.cb_ClipChange.Location = New System.Drawing.Point(6, 142)
        Me.cb_ClipChange.Name = "cb_ClipChange"
        Me.cb_ClipChange.Size = New System.Drawing.Size(109, 17)
        Me.cb_ClipChange.TabIndex = 10
        Me.cb_ClipChange.Text = "Push Clip Chages"
        Me.ToolTipSC.SetToolTip(Me.cb_ClipChange, "Check this Box to Enable " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pushing Clip Changes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The" & _
                " Control will expand to show the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clip Change settings.")
        Me.cb_ClipChange.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(55, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "="
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(134, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "milliseconds"
        '
        'tb_ms
        '
        Me.tb_ms.Location = New System.Drawing.Point(70, 113)
        Me.tb_ms.Name = "tb_ms"
        Me.tb_ms.ReadOnly = True
        Me.tb_ms.Size = New System.Drawing.Size(64, 20)
        Me.tb_ms.TabIndex = 7
        Me.tb_ms.Text = "100"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(133, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "milliseconds"
        '
        'tb_ccms
        '
        Me.tb_ccms.Location = New System.Drawing.Point(69, 40)
        Me.tb_ccms.Name = "tb_ccms"
        Me.tb_ccms.ReadOnly = True
        Me.tb_ccms.Size = New System.Drawing.Size(64, 20)
        Me.tb_ccms.TabIndex = 13
        Me.tb_ccms.Text = "10000"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(54, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "="
        '
        'gb_ClipParameters
        '
        Me.gb_ClipParameters.Controls.Add(Me.Label6)
        Me.gb_ClipParameters.Controls.Add(Me.Label8)
        Me.gb_ClipParameters.Controls.Add(Me.tb_ClipChageInterval)
        Me.gb_ClipParameters.Controls.Add(Me.tb_ccms)
        Me.gb_ClipParameters.Controls.Add(Me.Label7)
        Me.gb_ClipParameters.Location = New System.Drawing.Point(8, 183)
        Me.gb_ClipParameters.Name = "gb_ClipParameters"
        Me.gb_ClipParameters.Size = New System.Drawing.Size(228, 77)
        Me.gb_ClipParameters.TabIndex = 16
        Me.gb_ClipParameters.TabStop = False
        Me.gb_ClipParameters.Text = "Clip Change Settings"
        Me.gb_ClipParameters.Visible = False
        '
        'ToolTipSC
        '
        Me.ToolTipSC.AutoPopDelay = 30000
        Me.ToolTipSC.InitialDelay = 500
        Me.ToolTipSC.IsBalloon = True
        Me.ToolTipSC.ReshowDelay = 100
        '
        'SceneCaptures
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(248, 259)
        Me.Controls.Add(Me.gb_ClipParameters)
        Me.Controls.Add(Me.gb_SceneParameters)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "SceneCaptures"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SceneCaptures"
        Me.ToolTipSC.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.gb_SceneParameters.ResumeLayout(False)
        Me.gb_SceneParameters.PerformLayout()
        Me.gb_ClipParameters.ResumeLayout(False)
        Me.gb_ClipParameters.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tb_CID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_CMAX As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_CPS As System.Windows.Forms.TextBox
    Friend WithEvents btn_Use As System.Windows.Forms.Button
    Friend WithEvents gb_SceneParameters As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tb_ms As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tb_ClipChageInterval As System.Windows.Forms.TextBox
    Friend WithEvents cb_ClipChange As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tb_ccms As System.Windows.Forms.TextBox
    Friend WithEvents gb_ClipParameters As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTipSC As System.Windows.Forms.ToolTip
End Class
