Imports System.Collections.Generic
Imports System.Reflection

''' <summary>
''' Drives the program as a user does: the shown main window, its menu, its tree, and modal
''' windows closed as soon as they open, with the text they showed.
''' </summary>
Friend Module TestHelp
    ''' <summary>
    ''' The program reads Application.StartupPath\datafiles and \image: under the test host that is
    ''' the host's own folder, so the built files are copied there first.
    ''' </summary>
    Sub New()
        For Each folder In New String() {"datafiles", "image"}
            Dim source = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, folder)
            If Not IO.Directory.Exists(source) Then Continue For
            For Each file In IO.Directory.GetFiles(source, "*", IO.SearchOption.AllDirectories)
                Dim target = IO.Path.Combine(Application.StartupPath, folder, file.Substring(source.Length + 1))
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(target))
                IO.File.Copy(file, target, True)
            Next
        Next
    End Sub

    Function Main() As MainForm
        If Not MainForm.DefInstance.Visible Then MainForm.DefInstance.Show()
        Return MainForm.DefInstance
    End Function

    Sub ClickMenu(ByVal text As String)
        FindItem(Main().Menu.MenuItems, text).PerformClick()
    End Sub

    Private Function FindItem(ByVal items As Menu.MenuItemCollection, ByVal text As String) As MenuItem
        For Each item As MenuItem In items
            If item.Text = text Then Return item
            Dim found = FindItem(item.MenuItems, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>Selects the node with this text (the first at any depth, or under the named parent).</summary>
    Sub PickNode(ByVal text As String, Optional ByVal parent As String = Nothing)
        Dim node = FindNode(Main().treeView1.Nodes, text, parent)
        Assert.NotNull(node)
        Main().treeView1.SelectedNode = node
    End Sub

    Private Function FindNode(ByVal nodes As TreeNodeCollection, ByVal text As String, ByVal parent As String) As TreeNode
        For Each node As TreeNode In nodes
            If node.Text = text AndAlso (parent Is Nothing OrElse (node.Parent IsNot Nothing AndAlso node.Parent.Text = parent)) Then Return node
            Dim found = FindNode(node.Nodes, text, parent)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs act; every window that opens modally meanwhile is closed at once, or accepted
    ''' through its accept button if accept is set. Returns the text each showed (caption, control
    ''' texts and, for a message box, its message).
    ''' </summary>
    Function Dialogs(ByVal act As Action, Optional ByVal accept As Boolean = False) As List(Of String)
        Dim seen As New List(Of String)
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible))
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If f.Visible AndAlso f.Modal AndAlso Not before.Contains(f) Then
                                           seen.Add(ShownText(f))
                                           If accept Then f.AcceptButton.PerformClick() Else f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    Private Function ShownText(ByVal f As Form) As String
        Dim parts As New List(Of String) From {f.Text}
        For Each field In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If field.FieldType Is GetType(String) Then parts.Add(CStr(field.GetValue(f)))
        Next
        AddTexts(f, parts)
        Return String.Join(" | ", parts.Where(Function(p) Not String.IsNullOrEmpty(p)))
    End Function

    Private Sub AddTexts(ByVal c As Control, ByVal parts As List(Of String))
        For Each child As Control In c.Controls
            parts.Add(child.Text)
            AddTexts(child, parts)
        Next
    End Sub
End Module
