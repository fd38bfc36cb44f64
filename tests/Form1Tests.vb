''' <summary>
''' Drives Random_3.Form1 through its own controls on a fresh temporary folder and checks what the
''' form then shows. Each test calls MakeFolder, opens the form on that folder with Open, and then
''' acts as a user would. Buttons are pressed with PerformClick. DoubleClick raises the list view's
''' double-click after focusing the item to act on. The share tests build the share name from the
''' random folder name, so names differ between tests, and they read the form's share list back
''' through ListedShares.
''' </summary>
Public Class Form1Tests
    ' A new folder holding the subfolder "sub" and the five-byte file "a.txt".
    Private Shared Function MakeFolder() As String
        Dim root = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(root, "sub"))
        File.WriteAllText(Path.Combine(root, "a.txt"), "hello")
        Return root
    End Function

    ''' <summary>
    ''' The path is set before Show, and the first test expects the list to be filled as soon as
    ''' this returns.
    ''' </summary>
    Private Shared Function Open(folder As String) As Random_3.Form1
        Dim form As New Random_3.Form1
        form.ComboBoxEx1.Text = folder
        form.Show()
        Return form
    End Function

    Private Shared Sub DoubleClick(form As Random_3.Form1, index As Integer)
        ' The tests rely on the focused item, not the selection, to choose which entry the
        ' double-click acts on.
        form.ListViewEx1.Items(index).Focused = True
        ' OnDoubleClick is protected, so it is reached by reflection; invoking Control's virtual
        ' method still runs any override on the list view.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.ListViewEx1, {EventArgs.Empty})
    End Sub

    Private Shared Function ListedShares(form As Random_3.Form1) As String()
        ' reshare is clicked first so the list is refreshed, then each row becomes "name|path",
        ' for example "Shared x|<root>\sub".
        form.reshare.PerformClick()
        Return form.sharelst.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "|" & i.SubItems(1).Text).ToArray()
    End Function

    <Fact>
    Public Sub BrowseListsTheFolderAndOpensSubfolderAndParentButNotAFile()
        Dim root = MakeFolder()
        Using form = Open(root)
            Dim items = form.ListViewEx1.Items
            ' The expected order is the parent entry "..." first, then the folder, then the file.
            ' The second column holds "Dir" for a folder and the byte count for a file: "hello"
            ' gives 5.
            Assert.Equal({"...", Path.Combine(root, "sub"), Path.Combine(root, "a.txt")}, items.Cast(Of ListViewItem).Select(Function(i) i.Text))
            Assert.Equal("Dir", items(1).SubItems(1).Text)
            Assert.Equal("5", items(2).SubItems(1).Text)

            DoubleClick(form, 1)
            Assert.Equal(Path.Combine(root, "sub"), form.ComboBoxEx1.Text)
            ' "sub" is empty, so only the "..." entry is left.
            Assert.Equal(1, items.Count)

            DoubleClick(form, 0)
            Assert.Equal(root, form.ComboBoxEx1.Text)
            Assert.Equal(3, items.Count)

            ' Double-clicking a file must leave both the path and the three entries unchanged.
            DoubleClick(form, 2)
            Assert.Equal(root, form.ComboBoxEx1.Text)
            Assert.Equal(3, items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ShareTheFocusedFolderOnceByName()
        Dim root = MakeFolder()
        Using form = Open(root)
            ' Item 1 is "sub", so the new share must point at root\sub rather than at root.
            form.ListViewEx1.Items(1).Focused = True
            form.TextBoxX1.Text = "Shared " & Path.GetFileName(root)
            form.ButtonX1.PerformClick()
            Assert.Equal("SUCCESS!", form.sharestat.Text)
            Assert.Contains(form.TextBoxX1.Text & "|" & Path.Combine(root, "sub"), ListedShares(form))

            form.sharestat.Text = ""
            ' The same name a second time must fail, and so must an empty name below.
            form.ButtonX1.PerformClick()
            Assert.Equal("FAILED!", form.sharestat.Text)

            form.sharestat.Text = ""
            form.TextBoxX1.Text = ""
            form.ButtonX1.PerformClick()
            Assert.Equal("FAILED!", form.sharestat.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RemoveAShareWhoseNameHoldsAnApostrophe()
        Dim root = MakeFolder()
        Using form = Open(root)
            form.ListViewEx1.Items(1).Focused = True
            ' The apostrophe tests that a name with a quote can be shared and later removed by
            ' typing the same text into TextBoxX4.
            form.TextBoxX1.Text = "Bob's " & Path.GetFileName(root)
            form.ButtonX1.PerformClick()
            Assert.Equal("SUCCESS!", form.sharestat.Text)

            form.sharestat.Text = ""
            form.TextBoxX4.Text = form.TextBoxX1.Text
            form.ButtonX2.PerformClick()
            Assert.Equal("SUCCESS!", form.sharestat.Text)
            ' Success alone is not trusted: after a refresh, no listed share may still carry that
            ' name.
            Assert.DoesNotContain(ListedShares(form), Function(s) s.StartsWith(form.TextBoxX1.Text & "|"))
        End Using
    End Sub
End Class
