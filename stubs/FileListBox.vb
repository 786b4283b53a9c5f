' Stand-in for the VB6 compatibility library's FileListBox, which is not to be had here. Only what
' Form1 uses beyond ListBox's own members: setting Path lists the names of the files in that folder
' that match one of Pattern's ";"-separated wildcards, in name order.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Class FileListBox
        Inherits System.Windows.Forms.ListBox

        Private folder As String = ""

        Public Property Pattern As String = "*.*"

        Public Property Path As String
            Get
                Return folder
            End Get
            Set(ByVal value As String)
                folder = value
                Dim names As New System.Collections.Generic.SortedSet(Of String)(System.StringComparer.OrdinalIgnoreCase)
                For Each wildcard As String In Pattern.Split(";"c)
                    For Each file As String In System.IO.Directory.GetFiles(folder, wildcard.Trim())
                        names.Add(System.IO.Path.GetFileName(file))
                    Next
                Next
                Items.Clear()
                For Each name As String In names
                    Items.Add(name)
                Next
            End Set
        End Property
    End Class
End Namespace
