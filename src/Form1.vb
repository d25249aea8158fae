' On a button click, shows three integer variables at zero, then sets them to 3, 6 and 9 and shows
' them and arithmetic results built from them in labels.
Partial Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim intA As Integer = 0
        Dim intB As Integer = 0
        Dim intC As Integer = 0

        lblA.Text = intA
        lblB.Text = intB
        lblC.Text = intC

        intA = 3
        intB = intA + 3
        intC = intB + 3

        Label1.Text = intA
        Label2.Text = intB
        Label3.Text = intC
        Label4.Text = intA + intB + intC
        Label5.Text = intA * intB * intC
        Label6.Text = intA * (intB + intC)
        ' The / operator yields a Double, so 9 / (3 + 6) shows as 1.
        Label7.Text = intC / (intA + intB)
        Label8.Text = 2 * (intB - intA)
        Label9.Text = 2 * (intA - intB)
        Label10.Text = intA ^ 2 + intB ^ 2
        ' Evaluated left to right: 9 / 9 = 1, times 2 times 9 = 18, divided by 9 gives 2.
        Label11.Text = intC / (intA + intB) * 2 * intC / (intA + intB)
        Label12.Text = intA + intA + intA + intA + intA
    End Sub


End Class
