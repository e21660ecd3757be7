Imports System.Reflection

''' <summary>
''' Answers the program's modal windows while a test runs: a timer, ticking inside every modal
''' loop, records and closes each message box and hands any other dialog to OnDialog. A background
''' poll records the splash, which is up only while Main refreshes it.
''' </summary>
Module Watch

    Public Boxes As New List(Of String)
    Public OnDialog As Action(Of Form)
    Public SplashText As String
    Public RegisterCode As String
    Private ticker As Timer

    Public Sub Install()
        OnDialog = AddressOf Unlock
        ticker = New Timer() With {.Interval = 50}
        AddHandler ticker.Tick, AddressOf Answer
        ticker.Start()
        Dim poll As New Threading.Thread(AddressOf PollSplash) With {.IsBackground = True}
        poll.Start()
    End Sub

    Private Sub PollSplash()
        While SplashText Is Nothing
            Try
                For Each s As Splash In Application.OpenForms.OfType(Of Splash)()
                    SplashText = s.Lblproduct.Text & "|" & s.Lblver.Text & "|" & s.Lblcopywrite.Text
                Next
            Catch ex As InvalidOperationException
                ' The list changed under the poll; look again.
            End Try
            Threading.Thread.Sleep(1)
        End While
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        ticker.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Boxes.Add(f.Text & ": " & text.GetValue(f))
                f.Close()
            ElseIf f.Modal AndAlso OnDialog IsNot Nothing Then
                OnDialog(f)
            End If
        Next
        ticker.Start()
    End Sub

    ''' <summary>
    ''' Main's registration dialog: note the installation code, then enter an unlock code.
    ''' </summary>
    Private Sub Unlock(f As Form)
        Dim reg As register = TryCast(f, register)
        If reg Is Nothing Then Return
        RegisterCode = reg.txtcode.Text
        reg.txtunlock.Text = "TEST-UNLOCK-CODE"
        reg.unlockbutt.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs Main up to the licence check, which refuses; every global then holds Main's start value.
    ''' </summary>
    Public Sub Boot()
        OnDialog = AddressOf Unlock
        Try
            Module1.Main()
            Throw New Exception("Main passed the licence check")
        Catch ex As InvalidOperationException
        End Try
        OnDialog = Nothing
        Boxes.Clear()
    End Sub

    ''' <summary>
    ''' Chooses a product on the product menu (0 HS, 1 HD, 2 HF, 3 HG) and opens the main form.
    ''' </summary>
    Public Function OpenMain(product As Integer) As Ixralia
        Boot()
        Using menu As New Menu1()
            menu.Show()
            menu.ProductList.Items(product).Selected = True
            menu.GoButton.PerformClick()
        End Using
        Dim f As New Ixralia()
        f.Show()
        Return f
    End Function

    Public Sub ClickButton(f As Control, text As String)
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then
                CType(c, Button).PerformClick()
                Return
            End If
            ClickButton(c, text)
        Next
    End Sub

    Public Sub Eq(expected As Object, actual As Object)
        If Not Equals(expected, actual) Then Throw New Exception("expected <" & CStr(expected) & "> but was <" & CStr(actual) & ">")
    End Sub

    Public Sub Near(expected As Double, actual As Double, Optional tolerance As Double = 0.01)
        If Math.Abs(expected - actual) > tolerance Then Throw New Exception("expected " & expected & " but was " & actual)
    End Sub

    Public Sub Check(condition As Boolean, what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

End Module
