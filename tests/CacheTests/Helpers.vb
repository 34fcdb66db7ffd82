Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Steps the tests share: a fresh registry key, raising a control's events as a user would, and
''' closing the message boxes that the programs open while keeping what they said.
''' </summary>
Friend Module Helpers
    Public ReadOnly Options As String() = {"clientsettings", "gameoptions", "browsersettings", "cachedpictures", "machonet", "mapdata", "shaderdata", "fontdata", "tempdata"}
    Public ReadOnly Parts As String() = {"prefs.ini", "settings", "browser", "pictures", "texture", "machonet", "map", "shader", "fonts", "temp"}
    ''' <summary>Caption and text of each message box closed since Fresh.</summary>
    Public Dialogs As New List(Of String)
    Private closer As Timer

    ''' <summary>
    ''' Disposes every open form, deletes the programs' registry key (found through a probe value,
    ''' so its name is not written here) and starts a timer that closes each modal box.
    ''' </summary>
    Public Sub Fresh()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Cache.registryfunctions.WriteToRegistry("probe", "1")
        Dim user = Microsoft.Win32.Registry.CurrentUser
        For Each name In user.GetSubKeyNames().Where(Function(n) user.OpenSubKey(n)?.GetValue("probe") IsNot Nothing).ToList()
            user.DeleteSubKeyTree(name)
        Next
        Dialogs = New List(Of String)
        If closer IsNot Nothing Then closer.Dispose()
        closer = New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                        Dim texts = f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))
                                        Dialogs.Add(f.Text & ": " & String.Join(" ", texts))
                                        f.Close()
                                    Next
                                End Sub
        closer.Start()
    End Sub

    ''' <summary>Calls a control's protected On... method, as Windows Forms does for a user.</summary>
    Public Sub Raise(ByVal c As Control, ByVal method As String, ByVal args As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {args})
    End Sub

    Public Function WaitUntil(ByVal done As Func(Of Boolean)) As Boolean
        Dim watch = Stopwatch.StartNew()
        Do Until done() OrElse watch.ElapsedMilliseconds > 5000
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return done()
    End Function

    ''' <summary>
    ''' Makes a new folder holding a cache folder with every part, each with a file in it, and a
    ''' prefs.ini beside the cache folder. Returns the cache folder.
    ''' </summary>
    Public Function MakeCache() As String
        Dim root = Path.Combine(Path.GetTempPath(), "cachetest-" & Guid.NewGuid().ToString("N"))
        Dim cachePath = Path.Combine(root, "cache")
        For Each part In Parts.Skip(1)
            Directory.CreateDirectory(Path.Combine(cachePath, part))
            File.WriteAllText(Path.Combine(cachePath, part, "data"), part)
        Next
        File.WriteAllText(Path.Combine(cachePath, "prefs.ini"), "")
        File.WriteAllText(Path.Combine(root, "prefs.ini"), "")
        Return cachePath
    End Function

    Public Function Exists(ByVal cachePath As String, ByVal part As String) As Boolean
        Dim p = Path.Combine(cachePath, part)
        Return File.Exists(p) OrElse Directory.Exists(p)
    End Function

    ''' <summary>A client that marks its start by writing the file "started" beside itself.</summary>
    Public Function MakeClient(ByVal cachePath As String) As String
        Dim client = Path.Combine(Path.GetDirectoryName(cachePath), "client.sh")
        File.WriteAllText(client, "#!/bin/sh" & vbLf & "echo started > """ & client & ".started""" & vbLf)
        Process.Start("chmod", "+x " & client).WaitForExit()
        Return client
    End Function

    ''' <summary>Saves launcher options through Cache's own options window.</summary>
    Public Sub SaveOptions(ByVal mode As Integer, ByVal days As String, ByVal results As Boolean, ByVal cachePath As String, ByVal client As String, ByVal ParamArray checks As String())
        Dim f As New Cache.frmoptions
        f.Show()
        Dim modes = {f.r_time, f.r_time2, f.r_time3}
        modes(mode - 1).Checked = True
        f.txt_days.Text = days
        f.o_results.Checked = results
        f.txt_path.Text = cachePath
        f.txt_client.Text = client
        For Each name In checks
            CType(f.Controls("c_" & name), CheckBox).Checked = True
        Next
        Raise(f.btn_save, "OnClick", EventArgs.Empty)
    End Sub
End Module
