<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_GameGraphics
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents rad_05 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_04 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_06 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_01 As System.Windows.Forms.Label
    Friend WithEvents lbl_05 As System.Windows.Forms.Label
    Friend WithEvents lbl_02 As System.Windows.Forms.Label
    Friend WithEvents rad_03 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_03 As System.Windows.Forms.Label
    Friend WithEvents lbl_04 As System.Windows.Forms.Label
    Friend WithEvents pic_Background_06 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_06 As System.Windows.Forms.Label
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents rad_02 As System.Windows.Forms.RadioButton
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents rad_01 As System.Windows.Forms.RadioButton
    Friend WithEvents pic_Background_05 As System.Windows.Forms.PictureBox
    Friend WithEvents grp_Select As System.Windows.Forms.GroupBox
    Friend WithEvents pic_Background_01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Background_04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Background_02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Background_03 As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_GameGraphics))
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.lbl_05 = New System.Windows.Forms.Label()
        Me.rad_02 = New System.Windows.Forms.RadioButton()
        Me.lbl_01 = New System.Windows.Forms.Label()
        Me.rad_01 = New System.Windows.Forms.RadioButton()
        Me.pic_Background_05 = New System.Windows.Forms.PictureBox()
        Me.grp_Select = New System.Windows.Forms.GroupBox()
        Me.pic_Background_01 = New System.Windows.Forms.PictureBox()
        Me.pic_Background_04 = New System.Windows.Forms.PictureBox()
        Me.pic_Background_02 = New System.Windows.Forms.PictureBox()
        Me.pic_Background_03 = New System.Windows.Forms.PictureBox()
        Me.rad_05 = New System.Windows.Forms.RadioButton()
        Me.rad_04 = New System.Windows.Forms.RadioButton()
        Me.rad_06 = New System.Windows.Forms.RadioButton()
        Me.lbl_02 = New System.Windows.Forms.Label()
        Me.rad_03 = New System.Windows.Forms.RadioButton()
        Me.lbl_03 = New System.Windows.Forms.Label()
        Me.lbl_04 = New System.Windows.Forms.Label()
        Me.pic_Background_06 = New System.Windows.Forms.PictureBox()
        Me.lbl_06 = New System.Windows.Forms.Label()
        Me.grp_Select.SuspendLayout()
        CType(Me.pic_Background_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Background_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Background_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Background_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Background_06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.Location = New System.Drawing.Point(221, 159)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.TabIndex = 3
        Me.btn_Cancel.Text = "Cancel"
        '
        'btn_OK
        '
        Me.btn_OK.BackColor = System.Drawing.SystemColors.Control
        Me.btn_OK.Location = New System.Drawing.Point(125, 159)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.TabIndex = 2
        Me.btn_OK.Text = "OK"
        '
        'lbl_05
        '
        Me.lbl_05.Location = New System.Drawing.Point(107, 92)
        Me.lbl_05.Name = "lbl_05"
        Me.lbl_05.TabIndex = 28
        '
        'rad_02
        '
        Me.rad_02.Location = New System.Drawing.Point(43, 142)
        Me.rad_02.Name = "rad_02"
        Me.rad_02.TabIndex = 8
        '
        'lbl_01
        '
        Me.lbl_01.Location = New System.Drawing.Point(13, 40)
        Me.lbl_01.Name = "lbl_01"
        Me.lbl_01.TabIndex = 27
        '
        'rad_01
        '
        Me.rad_01.Location = New System.Drawing.Point(13, 51)
        Me.rad_01.Name = "rad_01"
        Me.rad_01.TabIndex = 5
        '
        'pic_Background_05
        '
        Me.pic_Background_05.BackgroundImage = CType(resources.GetObject("pic_Background_05.BackgroundImage"), System.Drawing.Image)
        Me.pic_Background_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Background_05.Location = New System.Drawing.Point(105, 61)
        Me.pic_Background_05.Name = "pic_Background_05"
        Me.pic_Background_05.Size = New System.Drawing.Size(85, 85)
        Me.pic_Background_05.TabIndex = 11
        Me.pic_Background_05.TabStop = False
        '
        'grp_Select
        '
        Me.grp_Select.BackColor = System.Drawing.Color.LightGray
        Me.grp_Select.Controls.Add(Me.pic_Background_06)
        Me.grp_Select.Controls.Add(Me.pic_Background_04)
        Me.grp_Select.Controls.Add(Me.pic_Background_03)
        Me.grp_Select.Controls.Add(Me.pic_Background_02)
        Me.grp_Select.Controls.Add(Me.pic_Background_01)
        Me.grp_Select.Controls.Add(Me.pic_Background_05)
        Me.grp_Select.Location = New System.Drawing.Point(8, 4)
        Me.grp_Select.Name = "grp_Select"
        Me.grp_Select.Size = New System.Drawing.Size(533, 155)
        Me.grp_Select.TabIndex = 20
        Me.grp_Select.TabStop = False
        Me.grp_Select.Text = "Select Game Tile Backgrounds"
        '
        'pic_Background_01
        '
        Me.pic_Background_01.BackgroundImage = CType(resources.GetObject("pic_Background_01.BackgroundImage"), System.Drawing.Image)
        Me.pic_Background_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Background_01.Location = New System.Drawing.Point(9, 22)
        Me.pic_Background_01.Name = "pic_Background_01"
        Me.pic_Background_01.Size = New System.Drawing.Size(85, 85)
        Me.pic_Background_01.TabIndex = 7
        Me.pic_Background_01.TabStop = False
        '
        'pic_Background_04
        '
        Me.pic_Background_04.BackgroundImage = CType(resources.GetObject("pic_Background_04.BackgroundImage"), System.Drawing.Image)
        Me.pic_Background_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Background_04.Location = New System.Drawing.Point(393, 21)
        Me.pic_Background_04.Name = "pic_Background_04"
        Me.pic_Background_04.Size = New System.Drawing.Size(85, 85)
        Me.pic_Background_04.TabIndex = 10
        Me.pic_Background_04.TabStop = False
        '
        'pic_Background_02
        '
        Me.pic_Background_02.BackgroundImage = CType(resources.GetObject("pic_Background_02.BackgroundImage"), System.Drawing.Image)
        Me.pic_Background_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Background_02.Location = New System.Drawing.Point(201, 21)
        Me.pic_Background_02.Name = "pic_Background_02"
        Me.pic_Background_02.Size = New System.Drawing.Size(85, 85)
        Me.pic_Background_02.TabIndex = 8
        Me.pic_Background_02.TabStop = False
        '
        'pic_Background_03
        '
        Me.pic_Background_03.BackgroundImage = CType(resources.GetObject("pic_Background_03.BackgroundImage"), System.Drawing.Image)
        Me.pic_Background_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Background_03.Location = New System.Drawing.Point(297, 21)
        Me.pic_Background_03.Name = "pic_Background_03"
        Me.pic_Background_03.Size = New System.Drawing.Size(85, 85)
        Me.pic_Background_03.TabIndex = 9
        Me.pic_Background_03.TabStop = False
        '
        'rad_05
        '
        Me.rad_05.Location = New System.Drawing.Point(108, 111)
        Me.rad_05.Name = "rad_05"
        Me.rad_05.TabIndex = 7
        '
        'rad_04
        '
        Me.rad_04.Location = New System.Drawing.Point(396, 110)
        Me.rad_04.Name = "rad_04"
        Me.rad_04.TabIndex = 6
        '
        'rad_06
        '
        Me.rad_06.Location = New System.Drawing.Point(492, 111)
        Me.rad_06.Name = "rad_06"
        Me.rad_06.TabIndex = 4
        '
        'lbl_02
        '
        Me.lbl_02.Location = New System.Drawing.Point(108, 41)
        Me.lbl_02.Name = "lbl_02"
        Me.lbl_02.TabIndex = 26
        '
        'rad_03
        '
        Me.rad_03.Location = New System.Drawing.Point(300, 111)
        Me.rad_03.Name = "rad_03"
        Me.rad_03.TabIndex = 3
        '
        'lbl_03
        '
        Me.lbl_03.Location = New System.Drawing.Point(204, 41)
        Me.lbl_03.Name = "lbl_03"
        Me.lbl_03.TabIndex = 25
        '
        'lbl_04
        '
        Me.lbl_04.Location = New System.Drawing.Point(300, 40)
        Me.lbl_04.Name = "lbl_04"
        Me.lbl_04.TabIndex = 24
        '
        'pic_Background_06
        '
        Me.pic_Background_06.BackgroundImage = CType(resources.GetObject("pic_Background_06.BackgroundImage"), System.Drawing.Image)
        Me.pic_Background_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Background_06.Location = New System.Drawing.Point(488, 22)
        Me.pic_Background_06.Name = "pic_Background_06"
        Me.pic_Background_06.Size = New System.Drawing.Size(85, 85)
        Me.pic_Background_06.TabIndex = 12
        Me.pic_Background_06.TabStop = False
        '
        'lbl_06
        '
        Me.lbl_06.Location = New System.Drawing.Point(492, 41)
        Me.lbl_06.Name = "lbl_06"
        Me.lbl_06.TabIndex = 23
        '
        'frm_GameGraphics
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(552, 187)
        Me.Controls.Add(Me.btn_Cancel)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.lbl_05)
        Me.Controls.Add(Me.rad_02)
        Me.Controls.Add(Me.lbl_01)
        Me.Controls.Add(Me.rad_01)
        Me.Controls.Add(Me.rad_05)
        Me.Controls.Add(Me.rad_04)
        Me.Controls.Add(Me.rad_06)
        Me.Controls.Add(Me.lbl_02)
        Me.Controls.Add(Me.rad_03)
        Me.Controls.Add(Me.lbl_03)
        Me.Controls.Add(Me.lbl_04)
        Me.Controls.Add(Me.lbl_06)
        Me.Controls.Add(Me.grp_Select)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_GameGraphics"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Game Tile Backgrounds"
        Me.grp_Select.ResumeLayout(False)
        CType(Me.pic_Background_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Background_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Background_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Background_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Background_06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
