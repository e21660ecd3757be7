' Stand-in for the ActiveLock 3.6 .NET licence library, which can't be had here. It holds only the
' members that Module1.Main and register.vb call. It refuses every licence: Acquire always finds no
' valid licence and Register never accepts a key, so no start gets past the licence check.
Imports System.Security.Cryptography
Imports System.Text

Namespace ActiveLock3_6NET

    Public Class IActiveLock
        Public Enum LicStoreType
            alsFile = 1
        End Enum
        Public Enum ALLockTypes
            lockNone = 0
        End Enum
        Public Enum ALTrialTypes
            trialNone = 0
        End Enum
    End Class

    Public Interface _IActiveLock
        Property KeyStoreType As IActiveLock.LicStoreType
        Property KeyStorePath As String
        ReadOnly Property EventNotifier As ActiveLockEventNotifier
        Property SoftwareName As String
        Property SoftwareVersion As String
        Property SoftwareCode As String
        Property LockType As IActiveLock.ALLockTypes
        Property TrialType As IActiveLock.ALTrialTypes
        Property SoftwarePassword As String
        ReadOnly Property InstallationCode As String
        Sub Init(ByVal AppPath As String, ByVal LicPath As String)
        Sub Acquire(ByVal ParamArray Args() As String)
        Sub Register(ByVal LibKey As String, ByVal User As String)
    End Interface

    Public Class ActiveLockEventNotifier
    End Class

    Public Class Globals
        Public Function NewInstance() As _IActiveLock
            Return New RefusingLock()
        End Function
    End Class

    Friend Class RefusingLock
        Implements _IActiveLock

        Private ReadOnly notifier As New ActiveLockEventNotifier()

        Public Property KeyStoreType As IActiveLock.LicStoreType Implements _IActiveLock.KeyStoreType
        Public Property KeyStorePath As String Implements _IActiveLock.KeyStorePath
        Public Property SoftwareName As String Implements _IActiveLock.SoftwareName
        Public Property SoftwareVersion As String Implements _IActiveLock.SoftwareVersion
        Public Property SoftwareCode As String Implements _IActiveLock.SoftwareCode
        Public Property LockType As IActiveLock.ALLockTypes Implements _IActiveLock.LockType
        Public Property TrialType As IActiveLock.ALTrialTypes Implements _IActiveLock.TrialType
        Public Property SoftwarePassword As String Implements _IActiveLock.SoftwarePassword

        Public ReadOnly Property EventNotifier As ActiveLockEventNotifier Implements _IActiveLock.EventNotifier
            Get
                Return notifier
            End Get
        End Property

        ' The code the user sends in to be registered: a hash of the software and this machine.
        Public ReadOnly Property InstallationCode As String Implements _IActiveLock.InstallationCode
            Get
                Using sha As SHA1 = SHA1.Create()
                    Dim hash As Byte() = sha.ComputeHash(Encoding.UTF8.GetBytes(SoftwareName & "|" & SoftwareVersion & "|" & Environment.MachineName))
                    Return BitConverter.ToString(hash).Replace("-", "")
                End Using
            End Get
        End Property

        Public Sub Init(ByVal AppPath As String, ByVal LicPath As String) Implements _IActiveLock.Init
        End Sub

        Public Sub Acquire(ByVal ParamArray Args() As String) Implements _IActiveLock.Acquire
            Throw New InvalidOperationException("No valid licence is held for " & SoftwareName & " " & SoftwareVersion & ".")
        End Sub

        Public Sub Register(ByVal LibKey As String, ByVal User As String) Implements _IActiveLock.Register
            Throw New InvalidOperationException("The licence key is not valid.")
        End Sub
    End Class

End Namespace
