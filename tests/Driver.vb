Imports System.Reflection

''' <summary>
''' Drives the program's forms as a user does. The program's default form instances (My.Forms) are
''' Friend to it and belong to a thread, so each fixture runs on a thread of its own
''' (RequiresThread) and reaches them by reflection.
''' </summary>
Public Module Driver
    ReadOnly App As Assembly = GetType(EGramsevakPro.MDI).Assembly
    ' Message boxes are modal; this closes each one as soon as it shows, on the test's thread.
    <ThreadStatic> Private closer As Timer

    Public Function DefaultForm(name As String) As Form
        Dim forms As Object = App.GetType("EGramsevakPro.My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType.GetProperty(name).GetValue(forms), Form)
    End Function

    Public Function Find(f As Control, name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>A click as the user gives it, also on picture boxes and hidden buttons.</summary>
    Public Sub Click(f As Control, name As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Find(f, name), {EventArgs.Empty})
    End Sub

    Public Sub CloseMessageBoxes()
        If closer IsNot Nothing Then Return
        closer = New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name = "MessageBoxForm").ToList
                                        f.Close()
                                    Next
                                End Sub
        closer.Start()
    End Sub

    ''' <summary>The program's start: frmSplash shows, and its button opens MDI.</summary>
    Public Function StartProgram() As Form
        CloseMessageBoxes()
        Dim splash As Form = DefaultForm("frmSplash")
        splash.Show()
        CType(Find(splash, "btnStart"), Button).PerformClick()
        Return DefaultForm("MDI")
    End Function

    ''' <summary>Every item of the menu, submenus included.</summary>
    Public Function MenuItems(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Return items.Cast(Of ToolStripItem).SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripMenuItem, MenuItems(CType(i, ToolStripMenuItem).DropDownItems), {})))
    End Function

    ''' <summary>A click on an MDI menu item (hidden ones too: their handler is what a click runs).</summary>
    Public Sub Menu(item As String)
        Dim mdi As Form = DefaultForm("MDI")
        Dim mi As ToolStripItem = mdi.Controls.OfType(Of ToolStrip).SelectMany(Function(s) MenuItems(s.Items)).First(Function(i) i.Name = item)
        GetType(ToolStripItem).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mi, {EventArgs.Empty})
    End Sub

    ''' <summary>The MDI menu item's click; the form must open inside MDI.</summary>
    Public Function OpenFromMenu(item As String, form As String) As Form
        Menu(item)
        Dim frm As Form = DefaultForm(form)
        Assert.That(frm.Visible AndAlso frm.MdiParent Is DefaultForm("MDI"), form & " opens inside MDI")
        Return frm
    End Function
End Module
