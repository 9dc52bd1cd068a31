<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives a shown FormLottoNumberSelector as a user does: sets its boxes and clicks its controls
' by their names, and closes each message box that a click opens.
Module Driver
    Function Shown() As FormLottoNumberSelector
        Dim form As New FormLottoNumberSelector()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ' Clicks the control and returns the text of every message box the click opened.
    Function Click(form As Form, name As String) As List(Of String)
        Dim messages As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            Dim control = Find(form, name)
            If TypeOf control Is Button Then
                DirectCast(control, Button).PerformClick()
            Else
                GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
            End If
        End Using
        Application.DoEvents()
        Return messages
    End Function

    Function OpenForm(name As String) As Form
        Return Application.OpenForms.Cast(Of Form).SingleOrDefault(Function(f) f.Name = name)
    End Function

    ' The result rows, top row first: each ticket's numbers and its count.
    Function Rows(form As Form) As (Numbers As Integer(), Count As String)()
        Dim tickets = {"Combination5", "Combination4", "Combination3", "Combination2", "Combination1"}
        Dim counts = {"FifthMost", "FourthMost", "ThirdMost", "SecondMost", "MostRepeated"}
        Return Enumerable.Range(0, 5).Select(Function(i) (
            Find(form, "TextBox" & tickets(i)).Text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Select(AddressOf Integer.Parse).ToArray(),
            Find(form, "TextBox" & counts(i)).Text)).ToArray()
    End Function
End Module
