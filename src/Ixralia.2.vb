Imports System.Math
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.ComponentModel


Partial Public Class Ixralia
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
