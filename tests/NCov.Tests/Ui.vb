Imports System.Reflection
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes

''' <summary>
''' Drives NCov's windows as a user would, under Xvfb: opens the main window, waits while messages
''' are pumped, answers the dialogs an action opens, and reads a tree list's rows.
''' </summary>
Module Ui

    ''' <summary>
    ''' Creates and shows the main window as Program.Main does.
    ''' </summary>
    Function OpenMain() As MainForm
        Dim form As MainForm = Nothing
        Assert.Empty(Messages(Sub() form = New MainForm()))
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Pumps messages until done gives True; False when the seconds pass first.
    ''' </summary>
    Function WaitFor(done As Func(Of Boolean), Optional seconds As Double = 5) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until done()
            If Date.Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs the action; each modal window it opens is handed to answer, which must close it.
    ''' </summary>
    Sub WithDialogs(action As Action, answer As Action(Of Form))
        Dim seen As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           If dialog.Modal AndAlso dialog.Visible AndAlso seen.Add(dialog) Then answer(dialog)
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
    End Sub

    ''' <summary>
    ''' Runs the action, answering each message box it shows; gives their texts.
    ''' </summary>
    Function Messages(action As Action, Optional answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        WithDialogs(action, Sub(box)
                                ' Mono's message box keeps its text in this field.
                                texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                box.DialogResult = answer
                            End Sub)
        Return texts
    End Function

    ''' <summary>
    ''' Raises a control's DoubleClick (or Click) as the mouse does.
    ''' </summary>
    Sub Raise(control As Control, eventName As String)
        GetType(Control).GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' A row's values in the tree's columns after the first (which holds the row's object), as text.
    ''' </summary>
    Function Cells(node As TreeListNode) As String()
        Return Enumerable.Range(1, node.TreeList.Columns.Count - 1).Select(Function(i) Convert.ToString(node.GetValue(i))).ToArray()
    End Function

End Module
