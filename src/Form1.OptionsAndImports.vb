#Region "Option Statements"
Option Explicit On
Option Strict On
#End Region

#Region "Imports Statements"
Imports System.Xml.XPath
Imports System.Data.SqlClient
#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
