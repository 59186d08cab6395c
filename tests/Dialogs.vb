''' <summary>
''' Answers the dialog that an action opens: Mono's MessageBox and OpenFileDialog are forms of their own.
''' </summary>
Module Dialogs
    ''' <summary>
    ''' Runs action and presses the Accept (or Cancel) button of the first other form that becomes
    ''' visible meanwhile. Returns that form's title, or Nothing when none opened.
    ''' </summary>
    Function Answer(owner As Form, accept As Boolean, action As Action) As String
        Dim title As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot owner AndAlso f.Visible)
                    If dialog Is Nothing Then Return
                    timer.Stop()
                    title = dialog.Text
                    If accept Then dialog.AcceptButton.PerformClick() Else dialog.CancelButton.PerformClick()
                End Sub
            timer.Start()
            action()
        End Using
        Return title
    End Function
End Module
