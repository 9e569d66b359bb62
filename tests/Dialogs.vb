' The form's tests share the working folder's path.dat, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Answers the modal dialogs that open while an action runs: each one gets the button named
' choice where it has one, else OK. Returns the text of each message box, in order (Mono's
' MessageBox keeps it in its field msgbox_text).
Public Module Dialogs
    Public Function Answer(ByVal action As Action, Optional ByVal choice As String = "OK") As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If TypeOf dialog Is AbilityForm OrElse Not answered.Add(dialog) Then Continue For
                    Dim message As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If message IsNot Nothing Then texts.Add(CStr(message.GetValue(dialog)))
                    Dim buttons As List(Of Button) = dialog.Controls.OfType(Of Button)().ToList()
                    Call If(buttons.Find(Function(b) b.Text = choice), buttons.Find(Function(b) b.Text = "OK")).PerformClick()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function
End Module
