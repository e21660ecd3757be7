Imports System.Reflection

''' <summary>
''' Runs the program's Main in a domain of its own, as the program starts, so that
''' Application.ProductName and CompanyName read Ixralia.exe. Main stops at the licence check; the
''' tests then run in that domain, each building the forms the way Main does after the check.
''' </summary>
Module Runner

    <STAThread()>
    Function Main() As Integer
        Dim domain As AppDomain = AppDomain.CreateDomain("Ixralia", Nothing, AppDomain.CurrentDomain.SetupInformation)
        domain.DoCallBack(AddressOf Watch.Install)
        Try
            domain.ExecuteAssembly(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ixralia.exe"))
        Catch ex As Exception
            domain.SetData("boot", ex.Message)
        End Try
        domain.DoCallBack(AddressOf RunAll)
        Dim failed As Integer = domain.GetData("failed")
        Console.WriteLine("{0} passed, {1} failed", domain.GetData("passed"), failed)
        Return If(failed = 0, 0, 1)
    End Function

    Private Sub RunAll()
        Dim passed, failed As Integer
        Dim only As String = Environment.GetEnvironmentVariable("TEST")
        For Each t As MethodInfo In GetType(Tests).GetMethods(BindingFlags.Public Or BindingFlags.Static)
            If only <> "" AndAlso t.Name <> only Then Continue For
            Try
                t.Invoke(Nothing, Nothing)
                passed += 1
                Console.WriteLine("PASS " & t.Name)
            Catch ex As TargetInvocationException
                failed += 1
                Console.WriteLine("FAIL " & t.Name & ": " & ex.InnerException.Message & vbLf & ex.InnerException.StackTrace)
            End Try
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                f.Dispose()
            Next
        Next
        AppDomain.CurrentDomain.SetData("passed", passed)
        AppDomain.CurrentDomain.SetData("failed", failed)
    End Sub

End Module
