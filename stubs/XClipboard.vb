' Stand-in for the two clipboard members of Visual Basic's run-time library that Form1 calls and that
' fail under Mono here (ContainsImage, GetImage): it reads the X clipboard through xclip. Its
' Clipboard property hides the run-time library's in My.Computer.
Namespace My

    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Clipboard As New XClipboard
    End Class

    Friend Class XClipboard

        Private Shared Function Read(ByVal target As String) As Byte()
            Dim start As New System.Diagnostics.ProcessStartInfo("xclip", "-selection clipboard -o -t " & target)
            start.UseShellExecute = False
            start.RedirectStandardOutput = True
            start.RedirectStandardError = True
            Using xclip As System.Diagnostics.Process = System.Diagnostics.Process.Start(start)
                Dim data As New System.IO.MemoryStream
                xclip.StandardOutput.BaseStream.CopyTo(data)
                xclip.WaitForExit()
                Return data.ToArray()
            End Using
        End Function

        Public Function ContainsImage() As Boolean
            Dim targets As String() = System.Text.Encoding.ASCII.GetString(Read("TARGETS")).Split(ControlChars.Lf)
            Return Array.IndexOf(targets, "image/png") >= 0
        End Function

        Public Function GetImage() As Image
            Return Image.FromStream(New System.IO.MemoryStream(Read("image/png")))
        End Function
    End Class
End Namespace
