' One instance of this class is shared by every test class in the "Database" collection. The
' constructor finds the SqlServer build by climbing up from the test output folder. It then
' launches that build with dotnet on port 1433 with a database file in a new temp folder. It
' returns only after the process reports that it is listening. Dispose ends the process and
' removes the folder.
Imports System.Diagnostics
Imports System.IO
Imports Xunit

''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer) on the port of the program's connection
''' string, on a new database file made from the schema, and stops it after the tests.
''' </summary>
Public Class DatabaseFixture
    Implements IDisposable

    Private ReadOnly server As Process
    ''' <summary>
    ''' A GUID in "N" format gives each run its own folder, so parallel or leftover runs never share
    ''' a database file.
    ''' </summary>
    Private ReadOnly cartella As String = Path.Combine(Path.GetTempPath(), "Elenchi2016-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Dim radice As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' Climbs one parent per step until it reaches the folder that contains stubs/SqlServer.
        Do Until Directory.Exists(Path.Combine(radice.FullName, "stubs", "SqlServer"))
            radice = radice.Parent
        Loop
        ' When several builds exist under bin, the most recently written SqlServer.dll is taken.
        Dim programma As FileInfo = New DirectoryInfo(Path.Combine(radice.FullName, "stubs", "SqlServer", "bin")).
            GetFiles("SqlServer.dll", SearchOption.AllDirectories).OrderByDescending(Function(f) f.LastWriteTimeUtc).First()
        Directory.CreateDirectory(cartella)
        Dim avvio As New ProcessStartInfo("dotnet", """" & programma.FullName & """ 1433 """ & Path.Combine(cartella, "GESTIONE_COMMESSE.db") & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        server = Process.Start(avvio)
        ' This blocks until the first output line. Nothing means the output closed before any line
        ' arrived.
        Dim riga As String = server.StandardOutput.ReadLine()
        If riga Is Nothing OrElse Not riga.StartsWith("listening on") Then
            Throw New InvalidOperationException("The SQL Server stand-in did not start: " & riga & server.StandardError.ReadToEnd())
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' WaitForExit comes before the delete so the database file is released first.
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
        Directory.Delete(cartella, True)
    End Sub

End Class

''' <summary>
''' The name "Database" binds this definition to classes marked &lt;Collection("Database")&gt;.
''' xUnit then creates a single DatabaseFixture for all of them.
''' </summary>
<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of DatabaseFixture)
End Class
