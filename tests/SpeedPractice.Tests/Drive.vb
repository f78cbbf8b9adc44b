Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives Form1 as a user does: its buttons, its boxes and the dialogs its buttons open.
Module Drive
    ' The forms, dialogs and fonts that the tests left behind are finalized while nothing draws:
    ' Mono's finalizer thread frees a font through the same Pango that draws text, and freeing one
    ' in the midst of drawing corrupts the heap.
    Sub FinalizeLeftovers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Function Open() As Form1
        FinalizeLeftovers()
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Clicks the button; each dialog the click opens is handed to handle, or closed, and its caption kept.
    ' Mono's own "Printing" window, shown while pages are drawn and then only hidden, is left alone.
    Function Click(form As Form, button As Button, Optional handle As Action(Of Form) = Nothing) As List(Of String)
        Dim captions As New List(Of String)
        Dim seen As New HashSet(Of Form)
        FinalizeLeftovers()
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If dialog IsNot form AndAlso dialog.GetType().DeclaringType IsNot GetType(PrintControllerWithStatusDialog) _
                           AndAlso seen.Add(dialog) Then
                            captions.Add(dialog.Text)
                            If handle Is Nothing Then dialog.Close() Else handle(dialog)
                        End If
                    Next
                End Sub
            closer.Start()
            button.PerformClick()
        End Using
        Application.DoEvents()
        Return captions
    End Function

    Function Begin(form As Form1, operation As Integer, lowest As String, highest As String) As List(Of String)
        form.cboOperation.SelectedIndex = operation
        form.txtMin.Text = lowest
        form.txtMax.Text = highest
        Return Click(form, form.btnBegin)
    End Function

    Sub Press(dialog As Form, text As String)
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Sub

    ' Types the key where the keyboard puts it: Mono's combo box takes typing in its own edit box, if it has one.
    Sub TypeKey(combo As ComboBox, key As Char)
        Dim edit As Control = GetType(ComboBox).GetField("textbox_ctrl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(combo)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(If(edit, combo), {New KeyPressEventArgs(key)})
    End Sub

    ' The problem control with this tag: 10+k top, 20+k bottom, 30+k entry, 40+k correct answer.
    Function Tagged(form As Form1, tag As Integer) As Control
        Return form.pnlProblems.Controls.Cast(Of Control)().First(Function(c) CStr(c.Tag) = tag.ToString())
    End Function

    ' Moves the start of the clock back, as if the set had taken that long. It waits for a new
    ' second first, so that the click that follows falls within the same second.
    Sub Elapse(seconds As Long)
        Dim second As Long = zF.iNow()
        Do While zF.iNow() = second
            Threading.Thread.Sleep(5)
        Loop
        Dim iBegin As FieldInfo = GetType(Form1).GetField("iBegin", BindingFlags.NonPublic Or BindingFlags.Static)
        iBegin.SetValue(Nothing, zF.iNow() - seconds)
    End Sub
End Module
