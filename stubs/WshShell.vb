' Stand-in for the Windows Script Host object model (IWshRuntimeLibrary).
' CreateShortcut returns a shortcut whose Save writes a small text file holding its fields.
Namespace IWshRuntimeLibrary

    Public Interface IWshShortcut
        Property TargetPath() As String
        Property WorkingDirectory() As String
        Property Description() As String
        Property IconLocation() As String
        Property WindowStyle() As Integer
        Sub Save()
    End Interface

    Public Class WshShell
        Public Function CreateShortcut(ByVal PathLink As String) As Object
            Return New Shortcut(PathLink)
        End Function

        Private Class Shortcut
            Implements IWshShortcut
            Private ReadOnly _path As String
            Public Sub New(ByVal path As String)
                _path = path
            End Sub
            Public Property TargetPath() As String = "" Implements IWshShortcut.TargetPath
            Public Property WorkingDirectory() As String = "" Implements IWshShortcut.WorkingDirectory
            Public Property Description() As String = "" Implements IWshShortcut.Description
            Public Property IconLocation() As String = "" Implements IWshShortcut.IconLocation
            Public Property WindowStyle() As Integer = 1 Implements IWshShortcut.WindowStyle
            Public Sub Save() Implements IWshShortcut.Save
                IO.File.WriteAllLines(_path, New String() {"Target=" & TargetPath, "WorkingDirectory=" & WorkingDirectory, _
                    "Description=" & Description, "IconLocation=" & IconLocation, "WindowStyle=" & WindowStyle})
            End Sub
        End Class
    End Class

End Namespace
