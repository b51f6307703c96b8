Partial Class Form_Graphics_4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pic_01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_08 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_09 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_16 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_17 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_18 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_19 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_125 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_20 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_21 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_22 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_124 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_23 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_24 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_25 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_123 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_101 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_102 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_103 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_104 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_122 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_105 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_106 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_107 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_121 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_108 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_109 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_120 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_110 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_111 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_112 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_113 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_119 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_114 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_115 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_116 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_118 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_117 As System.Windows.Forms.PictureBox
End Class
