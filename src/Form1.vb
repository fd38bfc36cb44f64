' Browses a local folder into a list view and manages Windows network shares through WMI. populate
' fills ListViewEx1 with full paths, and double-clicks on those rows call it again to move down
' into a folder or up through the "..." row. ButtonX1 shares the folder in the focused row.
' ShowShares and RemoveShare list or delete shares on the computer named in TextBoxX2. sharestat
' shows each outcome, and enabling Upstat clears that label on the timer's next tick.
Imports System.IO
Imports System.Management

Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'setup RanDir listview
        populate(ComboBoxEx1.Text)
        'setup RemoveShare
        TextBoxX2.Text = Environment.MachineName
        ShowShares(TextBoxX2.Text)
    End Sub

    ''' <summary>
    ''' Collects the "..." row, then subfolders, then files, into a temporary ListBox, and builds
    ''' one list view row per entry. The rows are cleared first and ComboBoxEx1 is set before
    ''' listing, so a path that fails to list leaves the list empty or partial but still shown as
    ''' the current folder.
    ''' </summary>
    Private Sub populate(path As String) 'Populate RanDir
        Try
            ListViewEx1.Items.Clear()
            ComboBoxEx1.Text = path
            Dim list As New ListBox
            list.Items.Add("...")
            For Each The_dir As String In My.Computer.FileSystem.GetDirectories(path)
                list.Items.Add(The_dir)
            Next

            For Each The_file As String In My.Computer.FileSystem.GetFiles(path)
                list.Items.Add(The_file)
            Next

            For Each obj In list.Items

                Dim i As New ListViewItem

                ' Only existing files take this branch, showing their size in bytes and creation
                ' time. Folders and the "..." row fall to the else branch and show "Dir".
                If My.Computer.FileSystem.FileExists(obj.ToString()) Then
                    Dim pro As New FileInfo(obj.ToString())

                    i.Text = obj.ToString()

                    i.SubItems.Add(pro.Length)
                    i.SubItems.Add(pro.CreationTime)

                Else
                    Dim Dpro As New DirectoryInfo(obj.ToString())

                    i.Text = obj.ToString

                    i.SubItems.Add("Dir")
                    i.SubItems.Add(Dpro.CreationTime)
                End If
                ListViewEx1.Items.Add(i)
            Next

        Catch ex As Exception
            'error handle
            MsgBox("Error occurred while trying to list this folder." & vbCrLf & ex.Message)
        End Try

    End Sub

    Private Sub ListViewEx1_DoubleClick(sender As Object, e As EventArgs) Handles ListViewEx1.DoubleClick

        ' "..." moves up one level, working from the folder text in ComboBoxEx1 rather than from
        ' the row itself.
        If ListViewEx1.FocusedItem.Text = "..." Then
            populate(My.Computer.FileSystem.GetParentPath(ComboBoxEx1.Text))
            Exit Sub
        End If

        ' Item text holds the full path, so it can be passed straight back to populate. Files are
        ' not opened.
        If Not My.Computer.FileSystem.DirectoryExists(ListViewEx1.FocusedItem.Text) Then Exit Sub
        ComboBoxEx1.Text = ListViewEx1.FocusedItem.Text

        populate(ComboBoxEx1.Text)
    End Sub


    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Try
            Dim objShareClass As New ManagementClass("Win32_Share")
            Dim objInParams As ManagementBaseObject = objShareClass.GetMethodParameters("Create")
            objInParams("Description") = TextBoxX3.Text
            objInParams("Name") = TextBoxX1.Text
            ' The path comes from whichever list row has focus, so the user must pick a row in the
            ' folder list before clicking.
            objInParams("Path") = ListViewEx1.FocusedItem.Text 'Folder Here
            objInParams("Type") = 0 'DISK DRIVE

            Dim objOutParams As ManagementBaseObject = objShareClass.InvokeMethod("Create", objInParams, Nothing)
            ' Any nonzero ReturnValue from Win32_Share.Create counts as a failure. If an exception
            ' is thrown instead (no folder selected, or WMI fails), it counts as a failure too.
            If Convert.ToUInt32(objOutParams.Properties("ReturnValue").Value) <> 0 Then
                sharestat.Text = "FAILED!"
                sharestat.ForeColor = Color.Red
            Else
                sharestat.Text = "SUCCESS!"
                sharestat.ForeColor = Color.ForestGreen
            End If
            ' Enabling Upstat makes Upstat_Tick reset the status label and then switch the timer
            ' off again.
            Upstat.Enabled = True
        Catch ex As Exception
            sharestat.Text = "FAILED!"
            sharestat.ForeColor = Color.Red
            Upstat.Enabled = True
        End Try
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Try
            ' RemoveShare catches its own WMI errors and sets sharestat itself, so this catch only
            ' sees what escapes from it.
            RemoveShare(TextBoxX4.Text, TextBoxX2.Text)
            Upstat.Enabled = True
        Catch ex As Exception
            MsgBox("I Assume you have tried entering in an invalid computer name?")
        End Try
    End Sub

    ''' <summary>
    ''' Connects by impersonation to root\cimv2 on the named computer and deletes every Win32_Share
    ''' whose Name matches. Backslashes and single quotes are escaped for the WQL string literal, so
    ''' a share named a'b is queried as 'a\'b'.
    ''' </summary>
    Public Function RemoveShare(ByVal shareName As String, ByVal computername As String) As Boolean

        Dim objWMIService As Object
        Dim objItems As Object
        Dim objItem As Object

        Try

            objWMIService = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & computername & "\root\cimv2")
            objItems = objWMIService.ExecQuery("SELECT * FROM Win32_Share WHERE Name = '" & Replace(Replace(shareName, "\", "\\"), "'", "\'") & "'")

            ' A name that matches no share deletes nothing and reports FAILED! below.
            For Each objItem In objItems
                objItem.Delete()
            Next
            sharestat.Text = If(objItems.Count > 0, "SUCCESS!", "FAILED!")
            sharestat.ForeColor = If(objItems.Count > 0, Color.ForestGreen, Color.Red)
        Catch WmiException As Exception
            MsgBox("Error occurred while trying to remove shares on remote pc." _
                    & vbCrLf & "Check if you have the necessary rights and/or that the pcis turned on." _
                    & vbCrLf & WmiException.ToString)
            sharestat.Text = "FAILED!"
            sharestat.ForeColor = Color.Red
        End Try

    End Function

    ''' <summary>
    ''' Lists every Win32_Share on the named computer as rows of name, path and description. All
    ''' calls on the WMI objects are late-bound, so property names are resolved only at run time.
    ''' </summary>
    Public Function ShowShares(ByVal ComputerName As String) As Boolean

        Dim objWMIService As Object
        Dim objItems As Object
        Dim objItem As Object


        Try

            ' The list is cleared before connecting, so a computer that cannot be reached leaves
            ' it empty rather than showing the previous machine's shares.
            sharelst.Items.Clear()

            objWMIService = GetObject("winmgmts://" & ComputerName & "/root/cimv2")
            objItems = objWMIService.InstancesOf("Win32_Share")


            For Each objItem In objItems

                Dim I As New ListViewItem

                With I
                    .Text = objItem.name 'Get name of shares
                    .SubItems.Add(objItem.path) 'path
                    .SubItems.Add(objItem.description) 'description
                End With
                sharelst.Items.Add(I)
            Next
        Catch WmiException As Exception
            MsgBox("Error occurred while trying to show shares on remote pc." _
                    & vbCrLf & "Check if you have the necessary rights and/or that the pc is turned on." _
                    & vbCrLf & WmiException.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Copies the computer name to LabelX6 on each tick, so the label keeps up with typing in
    ''' TextBoxX2.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        LabelX6.Text = TextBoxX2.Text 'get text displayed for label
    End Sub

    Private Sub Upstat_Tick(sender As Object, e As EventArgs) Handles Upstat.Tick
        sharestat.Text = "----------"
        Upstat.Enabled = False
    End Sub

    Private Sub reshare_Click(sender As Object, e As EventArgs) Handles reshare.Click
        Try
            ' ShowShares shows its own message box for WMI errors, so this catch only handles
            ' failures outside it.
            ShowShares(TextBoxX2.Text)
        Catch ex As Exception
            sharestat.Text = "Invalid Computer Name???"
            sharestat.ForeColor = Color.Red
            Upstat.Enabled = True
        End Try
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        MsgBox("I used several online references to make this program. I'm still basically a begginner, however I hope you will still enjoy this program even though it lacks the finesse of a more |Well-Coded| program ")
    End Sub
End Class
