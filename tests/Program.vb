Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Loads the data files shipped beside the program once for the whole run, as Main does, and
''' opens the converter window on an exhibit as a user would.
''' </summary>
Friend Module Program

    Private bLoaded As Boolean

    Friend Function ExeFolder() As String
        Return Path.GetDirectoryName(New Uri(GetType(frmQConverter).Assembly.CodeBase).LocalPath)
    End Function

    Friend Sub LoadShippedData()
        If bLoaded Then Exit Sub
        AppDetail.Path = ExeFolder()
        SetDatabase()
        bLoaded = True
    End Sub

    Friend Function ShowConverter(ByVal sExhibit As String) As frmQConverter
        Dim form As frmQConverter

        LoadShippedData()
        form = New frmQConverter
        form.Show()
        Pick(form, sExhibit)
        Return form
    End Function

    Friend Sub Pick(ByVal form As frmQConverter, ByVal sExhibit As String)
        form.cboConversionType.SelectedIndex = form.cboConversionType.Items.IndexOf(sExhibit)
    End Sub

    Friend Function NewFolder() As String
        Dim sDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(sDir)
        Return sDir
    End Function

End Module
