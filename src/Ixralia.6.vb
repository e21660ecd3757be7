Option Strict Off
Imports System
Imports SMDILib
Imports System.Windows.Forms
Imports System.Data
Imports System.Windows.Forms.DataVisualization 
Imports System.Windows.Forms.DataVisualization.Charting 
Imports System.Security.Permissions 
Imports System.Math 
Imports System.Threading.Thread 
Imports System.Drawing.Printing 
Imports System.Runtime.Serialization.Formatters.Binary 
Imports AxWMPLib 
Imports System.Media 
Imports ActiveLock3_6Net 
Imports System.Data.DataRowExtensions 

Partial Public Class Ixralia
    Inherits System.Windows.Forms.Form
End Class
