Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " VARIABLES MENU "
#End Region
#Region " TOPCONTROLS  "
#End Region
#Region " TILES PICTURE BOXES "
#End Region

End Class
