''' <summary>
''' Clicks the form's button twice and checks that fifteen labels show fixed expression results
''' after each click.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ButtonClickShowsTheExpressionValues()
        Using form As New FirstNumericVariables.Form1
            form.Show()
            Dim button As Button = CType(form.Controls("Button1"), Button)
            ' Each value pairs by index with the label name in the next array, so the two arrays
            ' must keep the same length and order.
            Dim expected As String() = {"0", "0", "0", "3", "6", "9", "18", "162", "45", "1", "6", "-6", "45", "2", "15"}
            Dim names As String() = {"lblA", "lblB", "lblC", "Label1", "Label2", "Label3", "Label4", "Label5", "Label6", "Label7", "Label8", "Label9", "Label10", "Label11", "Label12"}
            ' The second click must leave every label unchanged.
            For click As Integer = 1 To 2
                button.PerformClick()
                For i As Integer = 0 To names.Length - 1
                    Assert.Equal(expected(i), form.Controls(names(i)).Text)
                Next
            Next
        End Using
    End Sub

End Class
