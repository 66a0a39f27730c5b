' The forms share one working directory and one display, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh copy of stubs/game for each test, made the working directory, as the README's start
''' command does.
''' </summary>
Module GameFolder
    Function NewGameFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        For Each file As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "game"))
            System.IO.File.Copy(file, Path.Combine(folder, Path.GetFileName(file)))
        Next
        Environment.CurrentDirectory = folder
        Return folder
    End Function

    ''' <summary>
    ''' The value attribute that an XPath names in a file on disk.
    ''' </summary>
    Function ValueIn(ByVal file As String, ByVal xpath As String) As String
        Dim doc As New XmlDocument
        doc.Load(file)
        Return doc.SelectSingleNode(xpath & "/@value").Value
    End Function
End Module
