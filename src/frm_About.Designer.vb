<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_About
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pic_HiQS As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Warning As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg_Name As System.Windows.Forms.Label
    Friend WithEvents lbl_W_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_W_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_W_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_W_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg_KeyID As System.Windows.Forms.Label
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents lbl_UVP As System.Windows.Forms.Label
    Friend WithEvents lbl_KeyID As System.Windows.Forms.Label
    Friend WithEvents lbl_Name As System.Windows.Forms.Label
    Friend WithEvents lbl_HiQS As System.Windows.Forms.Label
    Friend WithEvents txt_Licensed_To As System.Windows.Forms.TextBox
    Friend WithEvents lbl_SD As System.Windows.Forms.Label
    Friend WithEvents lbl_CR As System.Windows.Forms.Label
    Friend WithEvents lbl_ARR As System.Windows.Forms.Label
    Friend WithEvents lbl_Licensed_To As System.Windows.Forms.Label
    Friend WithEvents lbl_V As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_About))
        Me.pic_HiQS = New System.Windows.Forms.PictureBox()
        Me.lbl_HiQS = New System.Windows.Forms.Label()
        Me.lbl_V = New System.Windows.Forms.Label()
        Me.lbl_SD = New System.Windows.Forms.Label()
        Me.lbl_CR = New System.Windows.Forms.Label()
        Me.lbl_ARR = New System.Windows.Forms.Label()
        Me.lbl_Licensed_To = New System.Windows.Forms.Label()
        Me.txt_Licensed_To = New System.Windows.Forms.TextBox()
        Me.lbl_UVP = New System.Windows.Forms.Label()
        Me.lbl_Name = New System.Windows.Forms.Label()
        Me.lbl_Reg_Name = New System.Windows.Forms.Label()
        Me.lbl_KeyID = New System.Windows.Forms.Label()
        Me.lbl_Reg_KeyID = New System.Windows.Forms.Label()
        Me.lbl_Warning = New System.Windows.Forms.Label()
        Me.lbl_W_1 = New System.Windows.Forms.Label()
        Me.lbl_W_2 = New System.Windows.Forms.Label()
        Me.lbl_W_3 = New System.Windows.Forms.Label()
        Me.lbl_W_4 = New System.Windows.Forms.Label()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'pic_HiQS
        '
        Me.pic_HiQS.Image = CType(resources.GetObject("pic_HiQS.Image"), System.Drawing.Image)
        Me.pic_HiQS.Location = New System.Drawing.Point(8, 8)
        Me.pic_HiQS.Name = "pic_HiQS"
        Me.pic_HiQS.Size = New System.Drawing.Size(64, 64)
        '
        'lbl_HiQS
        '
        Me.lbl_HiQS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_HiQS.Location = New System.Drawing.Point(80, 8)
        Me.lbl_HiQS.Name = "lbl_HiQS"
        Me.lbl_HiQS.Size = New System.Drawing.Size(280, 20)
        Me.lbl_HiQS.TabIndex = 1
        Me.lbl_HiQS.Text = "Super Slide 'Em"
        '
        'lbl_V
        '
        Me.lbl_V.Location = New System.Drawing.Point(80, 28)
        Me.lbl_V.Name = "lbl_V"
        Me.lbl_V.Size = New System.Drawing.Size(280, 16)
        Me.lbl_V.TabIndex = 2
        Me.lbl_V.Text = "Version 1.03"
        '
        'lbl_SD
        '
        Me.lbl_SD.Location = New System.Drawing.Point(80, 44)
        Me.lbl_SD.Name = "lbl_SD"
        Me.lbl_SD.Size = New System.Drawing.Size(280, 16)
        Me.lbl_SD.TabIndex = 3
        Me.lbl_SD.Text = "A 5 x 5 sliding tile puzzle"
        '
        'lbl_CR
        '
        Me.lbl_CR.Location = New System.Drawing.Point(80, 60)
        Me.lbl_CR.Name = "lbl_CR"
        Me.lbl_CR.Size = New System.Drawing.Size(280, 16)
        Me.lbl_CR.TabIndex = 4
        Me.lbl_CR.Text = "Copyright protected software"
        '
        'lbl_ARR
        '
        Me.lbl_ARR.Location = New System.Drawing.Point(80, 76)
        Me.lbl_ARR.Name = "lbl_ARR"
        Me.lbl_ARR.Size = New System.Drawing.Size(280, 16)
        Me.lbl_ARR.TabIndex = 5
        Me.lbl_ARR.Text = "All Rights Reserved"
        '
        'lbl_Licensed_To
        '
        Me.lbl_Licensed_To.Location = New System.Drawing.Point(8, 100)
        Me.lbl_Licensed_To.Name = "lbl_Licensed_To"
        Me.lbl_Licensed_To.Size = New System.Drawing.Size(352, 16)
        Me.lbl_Licensed_To.TabIndex = 6
        Me.lbl_Licensed_To.Text = "Licensed To:"
        '
        'txt_Licensed_To
        '
        Me.txt_Licensed_To.Location = New System.Drawing.Point(8, 116)
        Me.txt_Licensed_To.Name = "txt_Licensed_To"
        Me.txt_Licensed_To.ReadOnly = True
        Me.txt_Licensed_To.Size = New System.Drawing.Size(352, 20)
        Me.txt_Licensed_To.TabIndex = 7
        Me.txt_Licensed_To.Text = "This copy of Super Slide 'Em is licensed to:"
        '
        'lbl_UVP
        '
        Me.lbl_UVP.Location = New System.Drawing.Point(8, 144)
        Me.lbl_UVP.Name = "lbl_UVP"
        Me.lbl_UVP.Size = New System.Drawing.Size(352, 16)
        Me.lbl_UVP.TabIndex = 8
        Me.lbl_UVP.Text = "Registration Details"
        '
        'lbl_Name
        '
        Me.lbl_Name.Location = New System.Drawing.Point(8, 164)
        Me.lbl_Name.Name = "lbl_Name"
        Me.lbl_Name.Size = New System.Drawing.Size(64, 16)
        Me.lbl_Name.TabIndex = 9
        Me.lbl_Name.Text = "Name:"
        '
        'lbl_Reg_Name
        '
        Me.lbl_Reg_Name.Location = New System.Drawing.Point(72, 164)
        Me.lbl_Reg_Name.Name = "lbl_Reg_Name"
        Me.lbl_Reg_Name.Size = New System.Drawing.Size(288, 16)
        Me.lbl_Reg_Name.TabIndex = 10
        '
        'lbl_KeyID
        '
        Me.lbl_KeyID.Location = New System.Drawing.Point(8, 182)
        Me.lbl_KeyID.Name = "lbl_KeyID"
        Me.lbl_KeyID.Size = New System.Drawing.Size(64, 16)
        Me.lbl_KeyID.TabIndex = 11
        Me.lbl_KeyID.Text = "Key ID:"
        '
        'lbl_Reg_KeyID
        '
        Me.lbl_Reg_KeyID.Location = New System.Drawing.Point(72, 182)
        Me.lbl_Reg_KeyID.Name = "lbl_Reg_KeyID"
        Me.lbl_Reg_KeyID.Size = New System.Drawing.Size(288, 16)
        Me.lbl_Reg_KeyID.TabIndex = 12
        Me.lbl_Reg_KeyID.Text = "None"
        '
        'lbl_Warning
        '
        Me.lbl_Warning.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Warning.Location = New System.Drawing.Point(8, 208)
        Me.lbl_Warning.Name = "lbl_Warning"
        Me.lbl_Warning.Size = New System.Drawing.Size(352, 16)
        Me.lbl_Warning.TabIndex = 13
        '
        'lbl_W_1
        '
        Me.lbl_W_1.Location = New System.Drawing.Point(8, 224)
        Me.lbl_W_1.Name = "lbl_W_1"
        Me.lbl_W_1.Size = New System.Drawing.Size(352, 16)
        Me.lbl_W_1.TabIndex = 14
        '
        'lbl_W_2
        '
        Me.lbl_W_2.Location = New System.Drawing.Point(8, 240)
        Me.lbl_W_2.Name = "lbl_W_2"
        Me.lbl_W_2.Size = New System.Drawing.Size(352, 16)
        Me.lbl_W_2.TabIndex = 15
        '
        'lbl_W_3
        '
        Me.lbl_W_3.Location = New System.Drawing.Point(8, 256)
        Me.lbl_W_3.Name = "lbl_W_3"
        Me.lbl_W_3.Size = New System.Drawing.Size(352, 16)
        Me.lbl_W_3.TabIndex = 16
        '
        'lbl_W_4
        '
        Me.lbl_W_4.Location = New System.Drawing.Point(8, 272)
        Me.lbl_W_4.Name = "lbl_W_4"
        Me.lbl_W_4.Size = New System.Drawing.Size(352, 16)
        Me.lbl_W_4.TabIndex = 17
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.Gainsboro
        Me.btn_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Close.Location = New System.Drawing.Point(148, 296)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(75, 23)
        Me.btn_Close.TabIndex = 18
        Me.btn_Close.Text = "Close"
        '
        'frm_About
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.CancelButton = Me.btn_Close
        Me.ClientSize = New System.Drawing.Size(368, 328)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.pic_HiQS, Me.lbl_HiQS, Me.lbl_V, Me.lbl_SD, Me.lbl_CR, _
            Me.lbl_ARR, Me.lbl_Licensed_To, Me.txt_Licensed_To, Me.lbl_UVP, Me.lbl_Name, _
            Me.lbl_Reg_Name, Me.lbl_KeyID, Me.lbl_Reg_KeyID, Me.lbl_Warning, Me.lbl_W_1, _
            Me.lbl_W_2, Me.lbl_W_3, Me.lbl_W_4, Me.btn_Close})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About Super Slide 'Em"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
