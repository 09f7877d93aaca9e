' Stand-in for the ActiveX licence control Axactivelock1884.AxActiveLock (there is no COM here).
' It keeps the trial's state for real in a small file (first run, number of runs, last run) and
' counts one run each time the program creates it. Registration always refuses the key.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms

Namespace Global.Axactivelock1884

    Public Class __ActiveLock_RegistrationEvent
        Public wasSuccessful As Boolean
        Public Sub New(ByVal wasSuccessful As Boolean)
            Me.wasSuccessful = wasSuccessful
        End Sub
    End Class

    Public Delegate Sub __ActiveLock_RegistrationEventHandler(ByVal sender As Object, ByVal e As __ActiveLock_RegistrationEvent)

    Public Class AxActiveLock
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>Where the trial state is kept: first run, runs, last run, one a line.</summary>
        Public Shared StateFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "ActiveLock", "LanroRen.trial")

        Public Event Registration As __ActiveLock_RegistrationEventHandler
        Private runs As Integer
        Private firstRun, previousRun As Date
        Public OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Counts this run of the program; a clock set back never lowers the last run date.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            firstRun = Now
            previousRun = Now
            If File.Exists(StateFile) Then
                Dim lines() As String = File.ReadAllLines(StateFile)
                firstRun = Date.Parse(lines(0), Globalization.CultureInfo.InvariantCulture)
                runs = CInt(lines(1))
                previousRun = Date.Parse(lines(2), Globalization.CultureInfo.InvariantCulture)
            End If
            runs += 1
            Directory.CreateDirectory(Path.GetDirectoryName(StateFile))
            File.WriteAllLines(StateFile, New String() {firstRun.ToString("o"), CStr(runs), If(previousRun > Now, previousRun, Now).ToString("o")})
        End Sub

        Public Function LastRunDate() As Date
            Return previousRun
        End Function

        Public ReadOnly Property Counter() As Integer
            Get
                Return runs
            End Get
        End Property

        Public ReadOnly Property UsedDays() As Integer
            Get
                Return (Today - firstRun.Date).Days
            End Get
        End Property

        ''' <summary>Submits a liberation key; no key is accepted.</summary>
        Public Sub Register(ByVal libKey As String)
            RaiseEvent Registration(Me, New __ActiveLock_RegistrationEvent(False))
        End Sub

        ''' <summary>Removes the registration; there is never one to remove.</summary>
        Public Function UnRegister() As Boolean
            Return False
        End Function
    End Class

End Namespace
