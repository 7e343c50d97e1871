' Stand-in for the updater library that the terminals use to install a new build of the program
' from a shared folder. It copies a newer build over the program's folder and starts it.
Imports System.IO
Imports System.Net.NetworkInformation

Namespace AutoUpdate

    Public Class AutoUpdate

        ''' <summary>
        ''' True when a newer build was copied from strRemotePath over the running program's folder and
        ''' started, so the caller must end. The files of each subfolder of strRemotePath named in
        ''' lstCartelle (the terminal's own files) are copied after the common ones. No answer from
        ''' strIPPing, an empty or missing strRemotePath, or no newer build: False, nothing copied.
        ''' </summary>
        Public Function AutoUpdate(strApplicazione As String, strRemotePath As String, strIPPing As String, strUtente As String, strPassword As String, lstCartelle As List(Of String)) As Boolean
            If strRemotePath = "" OrElse Not Directory.Exists(strRemotePath) Then Return False
            Try
                If New Ping().Send(strIPPing, 1000).Status <> IPStatus.Success Then Return False
            Catch ex As Exception
                Return False
            End Try

            Dim strProgramma As String = Reflection.Assembly.GetEntryAssembly().Location
            Dim strNuovo As String = Path.Combine(strRemotePath, Path.GetFileName(strProgramma))
            If Not File.Exists(strNuovo) OrElse Reflection.AssemblyName.GetAssemblyName(strNuovo).Version <= Reflection.AssemblyName.GetAssemblyName(strProgramma).Version Then
                Return False
            End If

            Dim strCartellaProgramma As String = Path.GetDirectoryName(strProgramma)
            CopiaFile(strRemotePath, strCartellaProgramma)
            For Each strCartella As String In lstCartelle
                If Directory.Exists(Path.Combine(strRemotePath, strCartella)) Then
                    CopiaFile(Path.Combine(strRemotePath, strCartella), strCartellaProgramma)
                End If
            Next

            If Type.GetType("Mono.Runtime") IsNot Nothing Then
                Process.Start("mono", """" & strProgramma & """")
            Else
                Process.Start(strProgramma)
            End If
            Return True
        End Function

        Private Sub CopiaFile(strDa As String, strA As String)
            For Each strFile As String In Directory.GetFiles(strDa)
                File.Copy(strFile, Path.Combine(strA, Path.GetFileName(strFile)), True)
            Next
        End Sub
    End Class
End Namespace
