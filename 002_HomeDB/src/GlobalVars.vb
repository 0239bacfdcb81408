Imports System.IO

Namespace HomeDB
Module GlobalVars

    ''' <summary>
    ''' Copies the files and then the subfolders recursively. Any exception gives False with no
    ''' detail, and files copied before the failure stay in place. Only the destination's parent has
    ''' to exist.
    ''' </summary>
    Public Function CopyDirectory(ByVal SourcePath As String, ByVal DestPath As String, Optional ByVal Overwrite As Boolean = False) As Boolean
        Dim SourceDir As IO.DirectoryInfo
        Dim DestDir As IO.DirectoryInfo
        Dim childFile As IO.FileInfo

        Try
            ' Create Source Reference
            SourceDir = New IO.DirectoryInfo(SourcePath)
            ' Create Destination Reference
            DestDir = New IO.DirectoryInfo(DestPath)
            ' Check if source exists
            If SourceDir.Exists Then
                ' Check if destination exists (create it if not)
                If DestDir.Parent.Exists Then
                    ' Check if destination root (parent) exists
                    ' (ex:  when copying C:\Inetpub\wwwroot, check C:\Inetpub exists)
                    ' Create destination directory
                    If DestDir.Exists = False Then DestDir.Create()
                Else
                    ' Destination root (parent) does not exist
                    Throw New DirectoryNotFoundException("Destination directory does not exist: " & DestDir.Parent.FullName)
                End If
                ' Copy files to destination
                For Each childFile In SourceDir.GetFiles
                    ' If Overwrite indicated, copy files regardless of duplicates.
                    If Overwrite Then
                        ' With Overwrite False, files already at the destination are skipped, not
                        ' replaced.
                        childFile.CopyTo(IO.Path.Combine(DestDir.FullName, childFile.Name), True)
                    Else
                        ' If Overwrite=False, only copy files on those that don't exist.
                        If (IO.File.Exists(IO.Path.Combine(DestDir.FullName, childFile.Name)) = False) Then childFile.CopyTo(IO.Path.Combine(DestDir.FullName, childFile.Name), False)
                    End If
                Next
                ' Call self to copy child directories to destination
                For Each childDir As IO.DirectoryInfo In SourceDir.GetDirectories
                    ' Each child's destination parent is the folder just created, so the parent
                    ' check passes at every deeper level.
                    If Not CopyDirectory(childDir.FullName, IO.Path.Combine(DestDir.FullName, childDir.Name), Overwrite) Then Return False
                Next
            Else
                ' Source directory does not exist
                Throw New DirectoryNotFoundException("Source directory does not exist: " & SourceDir.FullName)
            End If
            ' Set return value to true as no exceptions thrown.
            CopyDirectory = True

        Catch ex As Exception
            ' Set return value to false
            CopyDirectory = False
        End Try
    End Function 'CopyDirectory

End Module
End Namespace
