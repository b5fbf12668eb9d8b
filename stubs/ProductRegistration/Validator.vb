' Stand-in for the ProductRegistration licence library, which no package registry serves. It stands
' for a licence server that always refuses: no product key is valid and none licenses the program.
' The trial is real: its start date and length are kept in an INI file.
Imports System.Globalization
Imports System.IO

Namespace ProductRegistration

    Public Enum LicenseStorageType
        INI_FILE
    End Enum

    Public Enum LicenseType
        None
        Tryout
    End Enum

    Public Class LicenseData
        Public Property TypeOfLicense As LicenseType
        Public Property DaysLeft As Integer
    End Class

    Public Class Validator
        Private ReadOnly iniFile As String

        Public Event ActivationComplete(ByVal result As Boolean, ByVal verboseText As String)

        ''' <summary>The trial is kept in productName.ini in the folder path, or in the user's application data folder.</summary>
        Public Sub New(ByVal productName As String, ByVal productID As Integer, ByVal machineName As String, ByVal storage As LicenseStorageType, ByVal path As String)
            If path = "" Then path = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
            iniFile = IO.Path.Combine(path, productName & ".ini")
        End Sub

        Public ReadOnly Property IsLicensed As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property IsTrial As Boolean
            Get
                Return ReadTrial() IsNot Nothing
            End Get
        End Property

        ''' <summary>The trial's length less the whole days since it started; 0 with no trial.</summary>
        Public ReadOnly Property DaysLeft As Integer
            Get
                Dim trial = ReadTrial()
                If trial Is Nothing Then Return 0
                Return trial.Item2 - (Date.Today - trial.Item1.Date).Days
            End Get
        End Property

        Public ReadOnly Property LicenseData As LicenseData
            Get
                Return New LicenseData With {.TypeOfLicense = If(IsTrial, LicenseType.Tryout, LicenseType.None), .DaysLeft = DaysLeft}
            End Get
        End Property

        ''' <summary>Records the trial's start on the first call; later calls keep the first date.</summary>
        Public Sub StartTrial(ByVal days As Integer)
            If IsTrial Then Return
            Directory.CreateDirectory(Path.GetDirectoryName(iniFile))
            File.WriteAllLines(iniFile, {"[Trial]", "Start=" & Date.Today.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture), "Days=" & days})
        End Sub

        Private Function ReadTrial() As Tuple(Of Date, Integer)
            If Not File.Exists(iniFile) Then Return Nothing
            Dim values = File.ReadAllLines(iniFile).Where(Function(line) line.Contains("=")).ToDictionary(
                Function(line) line.Substring(0, line.IndexOf("=")).Trim(), Function(line) line.Substring(line.IndexOf("=") + 1).Trim())
            Dim start As Date, days As Integer
            If Not values.ContainsKey("Start") OrElse Not values.ContainsKey("Days") OrElse
               Not Date.TryParseExact(values("Start"), "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, start) OrElse
               Not Integer.TryParse(values("Days"), days) Then Return Nothing
            Return Tuple.Create(start, days)
        End Function

        Public Function IsValidKey(ByVal key As String) As Boolean
            Return False
        End Function

        Public Sub RegisterProductKey(ByVal key As String, ByVal activated As Boolean, ByVal days As Integer)
        End Sub

        Public Sub ActivateProductKey(ByVal key As String)
            RaiseEvent ActivationComplete(False, "The licence server refused to activate the product key " & key & ".")
        End Sub

        Public Function IsChallengeResponseValid(ByVal key As String, ByVal response As String) As Boolean
            Return False
        End Function
    End Class

End Namespace
