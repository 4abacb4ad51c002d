<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Folders and projects made for one test.</summary>
Module TestProject
    Public Function NewFolder(ParamArray subfolders() As String) As String
        Dim d = Path.Combine(Path.GetTempPath(), "hpm-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        For Each s In subfolders
            Directory.CreateDirectory(Path.Combine(d, s))
        Next
        Return d
    End Function

    ''' <summary>A projects folder with p1 and p2 and a shortcut third.lnk to a project folder elsewhere.</summary>
    Public Function NewProjects() As String
        Dim d = NewFolder("p1", "p2")
        WriteShortcut(Path.Combine(d, "third.lnk"), NewFolder())
        Global.HomePageMatrix.My.MySettings.Default.projectsFolder = d
        Return d
    End Function

    ''' <summary>A .lnk whose LinkInfo holds only the local base path, as Windows writes for a folder.</summary>
    Public Sub WriteShortcut(lnk As String, target As String)
        Dim basePath = Text.Encoding.Default.GetBytes(target & vbNullChar)
        Dim info As New List(Of Byte)
        ' Size, header size, flags, volume ID, base path, network link and suffix offsets, then the volume ID.
        For Each v In {0, &H1C, 1, &H1C, &H2D, 0, &H2D + basePath.Length, &H11, 3, 0, &H10}
            info.AddRange(BitConverter.GetBytes(v))
        Next
        info.Add(0)
        info.AddRange(basePath)
        info.Add(0)
        Dim infoBytes = info.ToArray()
        BitConverter.GetBytes(infoBytes.Length).CopyTo(infoBytes, 0)
        Dim header(&H4B) As Byte
        header(0) = &H4C
        header(&H14) = 2
        File.WriteAllBytes(lnk, header.Concat(infoBytes).Concat(New Byte(3) {}).ToArray())
    End Sub
    ''' <summary>
    ''' A projects folder holding one project "site", selected at the next start, with the project.xml that
    ''' setup shapes from the defaults; returns the project's folder.
    ''' </summary>
    Public Function NewSite(setup As Action(Of C設定)) As String
        Dim d = NewFolder("site")
        Global.HomePageMatrix.My.MySettings.Default.projectsFolder = d
        Global.HomePageMatrix.My.MySettings.Default.selectIX = 0
        Dim c As New C設定(New 設定DataSet)
        c.Read("")
        setup(c)
        c.write(Path.Combine(d, "site", "project.xml"))
        Return Path.Combine(d, "site")
    End Function

    ''' <summary>The window that a button on FormMain's 構成 tab opens, as the user opens it.</summary>
    Public Function OpenFromMain(Of T As Form)(button As Func(Of FormMain, Button)) As T
        Dim f = Global.HomePageMatrix.My.MyProject.Forms.FormMain
        f.Show()
        f.タブ.SelectedIndex = 1
        button(f).PerformClick()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>Closes the open windows, the last opened first, so that FormMain saves the project last.</summary>
    Public Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            f.Close()
        Next
    End Sub
End Module
