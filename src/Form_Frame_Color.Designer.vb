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
End Class
