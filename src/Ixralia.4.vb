Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports ActiveLock3_6Net.ActiveLock3_6Net.ActiveLock
Imports System.Data.SqlClient
Imports System.Security.AccessControl
Imports System

Partial Public Class Ixralia
    Inherits System.Windows.Forms.Form

End Class
