''' <summary>
''' Lays the program's Lang folder beside the test host, where Application.StartupPath points, as
''' it lies beside Melrofen.exe. All tests run one at a time in this one collection.
''' </summary>
Public Class Program
    Implements IDisposable

    Private Shared ReadOnly English As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Lang", "English.lng")
    Private ReadOnly Lang As String = Path.Combine(Application.StartupPath, "Lang")
    Private ReadOnly Made As Boolean = Not Directory.Exists(Lang)

    Public Sub New()
        ' The saved settings go to a folder of this run's own, so each run starts from the defaults.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName)
        Directory.CreateDirectory(Lang)
        File.Copy(English, Path.Combine(Lang, "English.lng"), True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Made Then Directory.Delete(Lang, True)
    End Sub

    ''' <summary>
    ''' A language file of the test's own: the shipped English one with each pair of Changes (a
    ''' text and what replaces it) applied.
    ''' </summary>
    Public Shared Function LanguageWith(ParamArray Changes() As String) As Language
        Dim Text As String = File.ReadAllText(English)
        For I As Integer = 0 To Changes.Length - 1 Step 2
            Text = Text.Replace(Changes(I), Changes(I + 1))
        Next
        Dim FileName As String = Path.GetTempFileName()
        File.WriteAllText(FileName, Text)
        Return New Language(FileName)
    End Function
End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of Program)
End Class
