''' <summary>
''' Drives the program as a user would: starts it through its own application class, and clicks
''' its buttons, answering each dialog that a click opens.
''' </summary>
Friend Class Program
    Inherits Patch.My.MyApplication

    Public Shared Function Start() As EPC_Calculator
        Dim application As New Program()
        application.OnCreateMainForm()
        Dim form As EPC_Calculator = application.MainForm
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Picks the project through "Find .NCT" and returns the messages shown.
    ''' </summary>
    Public Shared Function Open(ByVal form As EPC_Calculator, ByVal nct As String, Optional ByVal messages As List(Of String) = Nothing) As List(Of String)
        form.NctOpenFileDialog.FileName = nct
        Return Click(form.FindButton, messages)
    End Function

    ''' <summary>
    ''' Clicks the button, answers a file dialog with its preset file name and a message box with
    ''' OK, and returns the text of each message box, also kept in messages where it is given.
    ''' </summary>
    Public Shared Function Click(ByVal button As Button, Optional ByVal messages As List(Of String) = Nothing) As List(Of String)
        If messages Is Nothing Then messages = New List(Of String)
        Dim window = button.FindForm()
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If dialog Is window OrElse Not dialog.Visible Then Continue For
                        Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                        If text IsNot Nothing Then messages.Add(text.GetValue(dialog))
                        CType(dialog.AcceptButton, Button).PerformClick()
                    Next
                End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return messages
    End Function

End Class
