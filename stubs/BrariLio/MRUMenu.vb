' Stand-in for the third-party BrariLio.MRUMenu (a "recent files" submenu), which can't be had here.
' It holds only the members oziTarget calls: the list lives in a plain text file, newest first,
' one path a line, and each path is an item under the given menu item.
Namespace BrariLio
    Public Class MRUMenu
        Private ReadOnly menu As ToolStripMenuItem
        Private ReadOnly store As String
        Private Const maxEntries As Integer = 8

        Public Event ItemClicked(path As String)

        Public Sub New(menuItem As ToolStripMenuItem, storeFile As String)
            menu = menuItem
            store = storeFile
            Fill()
        End Sub

        Public Sub AddFile(path As String)
            Dim items As List(Of String) = Files()
            items.RemoveAll(Function(p) String.Equals(p, path, StringComparison.OrdinalIgnoreCase))
            items.Insert(0, path)
            If items.Count > maxEntries Then items.RemoveRange(maxEntries, items.Count - maxEntries)
            IO.File.WriteAllLines(store, items)
            Fill()
        End Sub

        Private Function Files() As List(Of String)
            If Not IO.File.Exists(store) Then Return New List(Of String)
            Return IO.File.ReadAllLines(store).Where(Function(p) p <> "").ToList()
        End Function

        Private Sub Fill()
            menu.DropDownItems.Clear()
            For Each path As String In Files()
                Dim item As New ToolStripMenuItem(path)
                AddHandler item.Click, Sub() RaiseEvent ItemClicked(path)
                menu.DropDownItems.Add(item)
            Next
        End Sub
    End Class
End Namespace
