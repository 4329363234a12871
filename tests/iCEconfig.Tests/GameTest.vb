<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test works in its own copy of stubs/game, made the working folder as the program expects.
''' </summary>
Public MustInherit Class GameTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
    Private ReadOnly forms As New List(Of Form1)

    Protected Sub New()
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(root, "stubs", "game"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        FileIO.FileSystem.CopyDirectory(Path.Combine(root, "stubs", "game"), Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>A new Form1, shown, so that Load reads the files of the working folder.</summary>
    Public Function Open() As Form1
        Dim form As New Form1
        forms.Add(form)
        form.Show()
        Return form
    End Function

    ''' <summary>Runs action, closes each message box that it opens and returns how many opened.</summary>
    Public Function Dialogs(action As Action) As Integer
        Dim count As Integer
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) Not TypeOf f Is Form1).ToList()
                                           box.Close()
                                           count += 1
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return count
    End Function

    Public Function Text(name As String) As String
        Return File.ReadAllText(Path.Combine(Folder, name))
    End Function

    ''' <summary>Asserts that each expected line stands, whole, in the file.</summary>
    Public Sub Has(name As String, ParamArray expected As String())
        Dim lines As String() = File.ReadAllLines(Path.Combine(Folder, name))
        For Each line As String In expected
            Assert.Contains(line, lines)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        forms.ForEach(Sub(f) f.Dispose())
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
    End Sub
End Class
