Option Strict Off
Option Explicit On
Imports Microsoft.Win32

Module registryfunctions
    Dim regKey As RegistryKey
    Dim regSubKey As RegistryKey
    Public ResultMsg As String

    Sub WriteToRegistry(ByVal Keyname, ByVal Value)
        'This subroutine writes a new key to the "VelbeLix: Cache Cleaner" in the registy. Each key has its own value.
        regKey = Registry.CurrentUser
        regSubKey = regKey.CreateSubKey("VelbeLix: Cache Cleaner")
        regSubKey.SetValue(Keyname, Value)
        regSubKey.Close()
    End Sub

    Function ReadFromRegistry(ByVal KeyName)
        'This function reads a key value from the "VelbeLix: Cache Cleaner" in the registry
        regKey = Registry.CurrentUser
        ' CreateSubKey opens the key or creates it, so a read before any write leaves an empty key
        ' rather than failing.
        regSubKey = regKey.CreateSubKey("VelbeLix: Cache Cleaner")
        ' Returns Nothing when the value name was never written, and CheckFormat then gives 0.
        ReadFromRegistry = regSubKey.GetValue(KeyName)
        regSubKey.Close()
    End Function

    Function CheckFormat(ByVal KeyInfo)
        'Formats the registry key value for checkbox
        If KeyInfo = "Checked" Then
            CheckFormat = 1
        Else
            CheckFormat = 0
        End If

    End Function

    Function DeleteFile(ByVal FileName)
        If System.IO.File.Exists(FileName) Then
            System.IO.File.Delete(FileName)
            ResultMsg = ResultMsg & vbCrLf & "Deleted: " + FileName
        Else
            ResultMsg = ResultMsg & vbCrLf & "Did Not Exist: " + FileName
        End If
    End Function

    Function DeleteFolder2(ByVal FolderName)
        If System.IO.Directory.Exists(FolderName) Then
            ' A non-recursive delete removes only an empty folder, and a non-empty one throws to
            ' the caller.
            System.IO.Directory.Delete(FolderName)
            ResultMsg = ResultMsg & vbCrLf & "Deleted: " + FolderName
        Else
            ResultMsg = ResultMsg & vbCrLf & "Did Not Exist: " + FolderName
        End If
    End Function

    Function DeleteFolder(ByVal strPath As String) As Boolean
        If Not System.IO.Directory.Exists(strPath) Then
            ResultMsg = ResultMsg + vbCrLf + "Did Not Exist: " + strPath
        End If
        Dim di As New System.IO.DirectoryInfo(strPath)
        ' The entry follows the delete, so a folder that stays is not listed as deleted.
        Try
            di.Delete(True)
            ResultMsg = ResultMsg + vbCrLf + "Deleted: " + strPath
            Return True
        Catch
            If System.IO.Directory.Exists(strPath) Then ResultMsg = ResultMsg + vbCrLf + "Could Not Delete: " + strPath
            Return False
        End Try
    End Function

    Sub StartProcess(ByVal ProcessPath As String)
        Try
            Dim myProcess As New Process()
            myProcess.StartInfo.FileName = ProcessPath
            myProcess.Start()
        Catch
            MessageBox.Show("Could not start EVE. Your path is likely invalid. " + ProcessPath, "Error")
        End Try
    End Sub

    Function FormatCheck(ByVal KeyInfo)
        'Formats the registry key value for checkbox
        If KeyInfo = "Checked" Then
            FormatCheck = 1
        Else
            FormatCheck = 0
        End If

    End Function


End Module
