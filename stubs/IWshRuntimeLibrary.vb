' Stand-in for Windows Script Host's COM library (IWshRuntimeLibrary), which can't be had off
' Windows. Only the members the installer calls: a shortcut keeps its target and Save writes a
' small text file at the shortcut's path that names it.
Namespace Global.IWshRuntimeLibrary

    Public Interface IWshShortcut
        Property TargetPath As String
        Sub Save()
    End Interface

    Public Class WshShellClass
        Public Function CreateShortcut(PathLink As String) As Object
            Return New WshShortcut(PathLink)
        End Function
    End Class

    Friend Class WshShortcut
        Implements IWshShortcut

        Private ReadOnly fullName As String

        Public Sub New(PathLink As String)
            fullName = PathLink
        End Sub

        Public Property TargetPath As String Implements IWshShortcut.TargetPath

        Public Sub Save() Implements IWshShortcut.Save
            System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(fullName))
            System.IO.File.WriteAllText(fullName, "[Shortcut]" & vbCrLf & "TargetPath=" & TargetPath & vbCrLf)
        End Sub
    End Class

End Namespace
