' Stand-in for the Windows text viewer (notepad.exe), a host program that is not on this
' machine: it shows, read-only, the text file whose path it is given (backslashes are
' resolved by MONO_IOMAP=all).
Module Notepad
    Public Sub Main(ByVal CmdArgs() As String)
        Dim strPath As String = String.Join(" ", CmdArgs).Trim(""""c)
        Dim frmView As New Form With {.Text = IO.Path.GetFileName(strPath.Replace("\", "/")) & " - notepad", .Width = 640, .Height = 480}
        frmView.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both,
                                               .Dock = DockStyle.Fill, .Text = IO.File.ReadAllText(strPath)})
        Application.Run(frmView)
    End Sub
End Module
