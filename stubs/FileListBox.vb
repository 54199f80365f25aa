' Stand-in for the VB6 compatibility library's FileListBox, which is not to be had here: a ListBox
' that lists the names of the files in Path that match Pattern, sorted, and lists again when either
' changes. Pattern is "*.*" or several patterns separated by ";", matched without regard to case.
Namespace VB6
    Public Class FileListBox
        Inherits System.Windows.Forms.ListBox

        Private m_Path As String = ""
        Private m_Pattern As String = "*.*"

        Public Property Path() As String
            Get
                Return m_Path
            End Get
            Set(ByVal value As String)
                m_Path = value
                ListFiles()
            End Set
        End Property

        Public Property Pattern() As String
            Get
                Return m_Pattern
            End Get
            Set(ByVal value As String)
                m_Pattern = value
                ListFiles()
            End Set
        End Property

        Private Sub ListFiles()
            Items.Clear()
            If m_Path = "" Then Return
            Dim names As New List(Of String)
            For Each file As String In IO.Directory.GetFiles(m_Path)
                Dim name As String = IO.Path.GetFileName(file)
                For Each part As String In m_Pattern.Split(";"c)
                    If part.Trim() = "*.*" OrElse LCase(name) Like LCase(part.Trim()) Then
                        names.Add(name)
                        Exit For
                    End If
                Next
            Next
            names.Sort(StringComparer.OrdinalIgnoreCase)
            Items.AddRange(names.ToArray())
        End Sub
    End Class
End Namespace
