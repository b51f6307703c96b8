<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Frame_Color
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

    Friend WithEvents pic_BlueTileFrame As System.Windows.Forms.PictureBox
    Friend WithEvents pic_GrayTileFrame As System.Windows.Forms.PictureBox
    Friend WithEvents pic_BlueKeyFrame As System.Windows.Forms.PictureBox
    Friend WithEvents pic_GrayKeyMoment As System.Windows.Forms.PictureBox
    Friend WithEvents pic_GrayKeyFrame As System.Windows.Forms.PictureBox
    Friend WithEvents pic_BlueGameStats As System.Windows.Forms.PictureBox
    Friend WithEvents pic_GrayGameStats As System.Windows.Forms.PictureBox
    Friend WithEvents pic_GrayKeyLogo As System.Windows.Forms.PictureBox
    Friend WithEvents pic_BlueFreeGames As System.Windows.Forms.PictureBox
    Friend WithEvents pic_GrayFreeGames As System.Windows.Forms.PictureBox
    Friend WithEvents pic_BlueKeyMoment As System.Windows.Forms.PictureBox
    Friend WithEvents pic_BlueTop10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_GrayTop10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_BlueKeyLogo As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Frame_Color))
        Me.pic_BlueTileFrame = New System.Windows.Forms.PictureBox()
        Me.pic_GrayTileFrame = New System.Windows.Forms.PictureBox()
        Me.pic_BlueKeyFrame = New System.Windows.Forms.PictureBox()
        Me.pic_GrayKeyFrame = New System.Windows.Forms.PictureBox()
        Me.pic_BlueKeyLogo = New System.Windows.Forms.PictureBox()
        Me.pic_GrayKeyLogo = New System.Windows.Forms.PictureBox()
        Me.pic_BlueKeyMoment = New System.Windows.Forms.PictureBox()
        Me.pic_GrayKeyMoment = New System.Windows.Forms.PictureBox()
        Me.pic_BlueGameStats = New System.Windows.Forms.PictureBox()
        Me.pic_GrayGameStats = New System.Windows.Forms.PictureBox()
        Me.pic_BlueFreeGames = New System.Windows.Forms.PictureBox()
        Me.pic_GrayFreeGames = New System.Windows.Forms.PictureBox()
        Me.pic_BlueTop10 = New System.Windows.Forms.PictureBox()
        Me.pic_GrayTop10 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'pic_BlueTileFrame
        '
        Me.pic_BlueTileFrame.Image = CType(resources.GetObject("pic_BlueTileFrame.Image"), System.Drawing.Image)
        Me.pic_BlueTileFrame.Location = New System.Drawing.Point(8, 8)
        Me.pic_BlueTileFrame.Name = "pic_BlueTileFrame"
        Me.pic_BlueTileFrame.Size = New System.Drawing.Size(350, 350)
        '
        'pic_GrayTileFrame
        '
        Me.pic_GrayTileFrame.Image = CType(resources.GetObject("pic_GrayTileFrame.Image"), System.Drawing.Image)
        Me.pic_GrayTileFrame.Location = New System.Drawing.Point(368, 8)
        Me.pic_GrayTileFrame.Name = "pic_GrayTileFrame"
        Me.pic_GrayTileFrame.Size = New System.Drawing.Size(350, 350)
        '
        'pic_BlueKeyFrame
        '
        Me.pic_BlueKeyFrame.Image = CType(resources.GetObject("pic_BlueKeyFrame.Image"), System.Drawing.Image)
        Me.pic_BlueKeyFrame.Location = New System.Drawing.Point(8, 16)
        Me.pic_BlueKeyFrame.Name = "pic_BlueKeyFrame"
        Me.pic_BlueKeyFrame.Size = New System.Drawing.Size(170, 170)
        '
        'pic_GrayKeyFrame
        '
        Me.pic_GrayKeyFrame.Image = CType(resources.GetObject("pic_GrayKeyFrame.Image"), System.Drawing.Image)
        Me.pic_GrayKeyFrame.Location = New System.Drawing.Point(368, 16)
        Me.pic_GrayKeyFrame.Name = "pic_GrayKeyFrame"
        Me.pic_GrayKeyFrame.Size = New System.Drawing.Size(170, 170)
        '
        'pic_BlueKeyLogo
        '
        Me.pic_BlueKeyLogo.Image = CType(resources.GetObject("pic_BlueKeyLogo.Image"), System.Drawing.Image)
        Me.pic_BlueKeyLogo.Location = New System.Drawing.Point(8, 24)
        Me.pic_BlueKeyLogo.Name = "pic_BlueKeyLogo"
        Me.pic_BlueKeyLogo.Size = New System.Drawing.Size(170, 170)
        '
        'pic_GrayKeyLogo
        '
        Me.pic_GrayKeyLogo.Image = CType(resources.GetObject("pic_GrayKeyLogo.Image"), System.Drawing.Image)
        Me.pic_GrayKeyLogo.Location = New System.Drawing.Point(368, 24)
        Me.pic_GrayKeyLogo.Name = "pic_GrayKeyLogo"
        Me.pic_GrayKeyLogo.Size = New System.Drawing.Size(170, 170)
        '
        'pic_BlueKeyMoment
        '
        Me.pic_BlueKeyMoment.Image = CType(resources.GetObject("pic_BlueKeyMoment.Image"), System.Drawing.Image)
        Me.pic_BlueKeyMoment.Location = New System.Drawing.Point(8, 32)
        Me.pic_BlueKeyMoment.Name = "pic_BlueKeyMoment"
        Me.pic_BlueKeyMoment.Size = New System.Drawing.Size(170, 170)
        '
        'pic_GrayKeyMoment
        '
        Me.pic_GrayKeyMoment.Image = CType(resources.GetObject("pic_GrayKeyMoment.Image"), System.Drawing.Image)
        Me.pic_GrayKeyMoment.Location = New System.Drawing.Point(368, 32)
        Me.pic_GrayKeyMoment.Name = "pic_GrayKeyMoment"
        Me.pic_GrayKeyMoment.Size = New System.Drawing.Size(170, 170)
        '
        'pic_BlueGameStats
        '
        Me.pic_BlueGameStats.Image = CType(resources.GetObject("pic_BlueGameStats.Image"), System.Drawing.Image)
        Me.pic_BlueGameStats.Location = New System.Drawing.Point(8, 40)
        Me.pic_BlueGameStats.Name = "pic_BlueGameStats"
        Me.pic_BlueGameStats.Size = New System.Drawing.Size(170, 106)
        '
        'pic_GrayGameStats
        '
        Me.pic_GrayGameStats.Image = CType(resources.GetObject("pic_GrayGameStats.Image"), System.Drawing.Image)
        Me.pic_GrayGameStats.Location = New System.Drawing.Point(368, 40)
        Me.pic_GrayGameStats.Name = "pic_GrayGameStats"
        Me.pic_GrayGameStats.Size = New System.Drawing.Size(170, 106)
        '
        'pic_BlueFreeGames
        '
        Me.pic_BlueFreeGames.Image = CType(resources.GetObject("pic_BlueFreeGames.Image"), System.Drawing.Image)
        Me.pic_BlueFreeGames.Location = New System.Drawing.Point(8, 48)
        Me.pic_BlueFreeGames.Name = "pic_BlueFreeGames"
        Me.pic_BlueFreeGames.Size = New System.Drawing.Size(170, 36)
        '
        'pic_GrayFreeGames
        '
        Me.pic_GrayFreeGames.Image = CType(resources.GetObject("pic_GrayFreeGames.Image"), System.Drawing.Image)
        Me.pic_GrayFreeGames.Location = New System.Drawing.Point(368, 48)
        Me.pic_GrayFreeGames.Name = "pic_GrayFreeGames"
        Me.pic_GrayFreeGames.Size = New System.Drawing.Size(170, 38)
        '
        'pic_BlueTop10
        '
        Me.pic_BlueTop10.Image = CType(resources.GetObject("pic_BlueTop10.Image"), System.Drawing.Image)
        Me.pic_BlueTop10.Location = New System.Drawing.Point(8, 56)
        Me.pic_BlueTop10.Name = "pic_BlueTop10"
        Me.pic_BlueTop10.Size = New System.Drawing.Size(264, 220)
        '
        'pic_GrayTop10
        '
        Me.pic_GrayTop10.Image = CType(resources.GetObject("pic_GrayTop10.Image"), System.Drawing.Image)
        Me.pic_GrayTop10.Location = New System.Drawing.Point(368, 56)
        Me.pic_GrayTop10.Name = "pic_GrayTop10"
        Me.pic_GrayTop10.Size = New System.Drawing.Size(264, 220)
        '
        'Form_Frame_Color
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(728, 416)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.pic_BlueTileFrame, Me.pic_GrayTileFrame, Me.pic_BlueKeyFrame, Me.pic_GrayKeyFrame, _
            Me.pic_BlueKeyLogo, Me.pic_GrayKeyLogo, Me.pic_BlueKeyMoment, Me.pic_GrayKeyMoment, _
            Me.pic_BlueGameStats, Me.pic_GrayGameStats, Me.pic_BlueFreeGames, Me.pic_GrayFreeGames, _
            Me.pic_BlueTop10, Me.pic_GrayTop10})
        Me.Name = "Form_Frame_Color"
        Me.Text = "Form_Frame_Color"
        Me.ResumeLayout(False)

    End Sub
End Class
