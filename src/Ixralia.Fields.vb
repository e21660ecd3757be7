' Declares the controls and helper objects held by the Ixralia form, plus its construction and
' disposal. Picture boxes and helper forms are built as field initializers, while the check boxes,
' label and DataSet start as Nothing until assigned elsewhere.
Imports System.math
Imports System.IO.MemoryStream
Partial Public Class Ixralia
    Inherits System.Windows.Forms.Form

    Protected WithEvents HDModel1 As System.Windows.Forms.Label
    Public WithEvents HDPreCheck As System.Windows.Forms.CheckBox

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Field initializers run before this body, so the New picture boxes and helper forms already
    ''' exist when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose releases the component container; a Nothing container is
        ' skipped.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form still releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

#End Region


#Region "General Variables"

    'Tab Images
    Friend WithEvents PictureBox1 As New PictureBox
    Friend WithEvents PictureBox2 As New PictureBox
    Friend WithEvents PictureBox3 As New PictureBox
    Friend WithEvents PictureBox4 As New PictureBox
    Friend WithEvents PictureBox5 As New PictureBox
    Friend WithEvents PictureBox6 As New PictureBox
    Friend WithEvents PictureBox7 As New PictureBox
    Friend WithEvents PictureBox8 As New PictureBox
    Friend WithEvents PictureBox9 As New PictureBox
    Friend WithEvents PictureBox10 As New PictureBox
    Friend WithEvents PictureBox11 As New PictureBox
    Friend WithEvents PictureBoxLogo As New PictureBox

    Private formp As New PrintOpt
    Private formso As New Savefile
    Private formab As New About

    'Tab Controls
    Public WithEvents ChkUS As CheckBox
    Public WithEvents Chkmetric As CheckBox
    ''' <summary>
    ''' Declared without New, so it stays Nothing until code assigns a DataSet.
    ''' </summary>
    Public WithEvents TSSData As DataSet ' global storagetable

    ' Misc Controls Needed Globally


#End Region


End Class
