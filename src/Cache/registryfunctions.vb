' Stores settings as values under one subkey of the current user's registry hive, and deletes
' files and folders while appending one outcome line per path to the shared ResultMsg text.
' Registry calls reopen the subkey through the shared fields and close it before returning.
Imports Microsoft.Win32
Module registryfunctions
    Dim regKey As Microsoft.Win32.RegistryKey
    Dim regSubKey As Microsoft.Win32.RegistryKey
    Public Sub WriteToRegistry(ByVal Keyname, ByVal Value)
        regKey = Registry.CurrentUser
        regSubKey = regKey.CreateSubKey("VelbeLix: Cache Cleaner")
        regSubKey.SetValue(Keyname, Value)
        regSubKey.Close()
    End Sub

    Public Function ReadFromRegistry(ByVal KeyName)
        regKey = Registry.CurrentUser
        ' CreateSubKey means a read also creates the subkey when it is absent; a missing value
        ' name gives Nothing.
        regSubKey = regKey.CreateSubKey("VelbeLix: Cache Cleaner")
        ReadFromRegistry = regSubKey.GetValue(KeyName)
        regSubKey.Close()
    End Function
    Public Function CheckFormat(ByVal KeyInfo)
        ' Only the exact text "Checked" gives 1; anything else gives 0.
        If KeyInfo = "Checked" Then
            Return 1
        Else
            Return 0
        End If
    End Function
    Public ResultMsg As String
    Public Function DeleteFile(ByVal FileName)
        If System.IO.File.Exists(FileName) Then
            System.IO.File.Delete(FileName)
            ResultMsg = ResultMsg & vbCrLf & "Deleted: " + FileName
        Else
            ResultMsg = ResultMsg & vbCrLf & "Did Not Exist: " + FileName


        End If
    End Function
    Public Function DeleteFolder2(ByVal FolderName)
        If System.IO.Directory.Exists(FolderName) Then
            ' Non-recursive, so a folder with contents throws before any log line is added.
            System.IO.Directory.Delete(FolderName)
            ResultMsg = ResultMsg & vbCrLf & "Deleted: " + FolderName
        Else
            ResultMsg = ResultMsg & vbCrLf & "Did Not Exist: " + FolderName


        End If

    End Function
    Public Function DeleteFolder(ByVal strPath As String) As Boolean
        If Not System.IO.Directory.Exists(strPath) Then
            ResultMsg = ResultMsg & vbCrLf & "Did Not Exist: " & strPath

        End If
        ' A missing folder still gets here after its "Did Not Exist" line; the delete then throws,
        ' and the catch adds nothing more and returns False.
        Dim objDirectory As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(strPath)
        ' The log line follows the recursive delete, so a folder that stays is not listed as deleted.
        Try
            objDirectory.Delete(True)
            ResultMsg = ResultMsg & vbCrLf & "Deleted: " + strPath
            Return True
        Catch
            If System.IO.Directory.Exists(strPath) Then ResultMsg = ResultMsg & vbCrLf & "Could Not Delete: " + strPath
            Return False
        End Try


    End Function
End Module
