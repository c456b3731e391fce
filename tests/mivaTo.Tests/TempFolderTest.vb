<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test in a new empty current folder, where the program keeps its INI and reply files.
''' </summary>
Public MustInherit Class TempFolderTest
    Implements IDisposable

    Private ReadOnly oldFolder As String = Environment.CurrentDirectory
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Protected ReadOnly iniFileName As String = "peltenexRFZOWebService.INI"

    Protected Sub New()
        IO.Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    Protected Function showMain() As frmMain
        Dim f As New frmMain
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Environment.CurrentDirectory = oldFolder
        IO.Directory.Delete(folder, True)
    End Sub

End Class
