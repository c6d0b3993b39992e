Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub StartOpensForm1AndEndsWhenItCloses()
        ' Runs the program's real entry point with an empty argument array on its own thread, so
        ' the test thread stays free to watch the form.
        Dim main = GetType(Form1).Assembly.EntryPoint
        Dim program As New Thread(Sub() main.Invoke(Nothing, New Object() {New String() {}}))
        ' WinForms needs a single-threaded apartment.
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Dim shown As Form1 = Nothing
        ' Polls up to 200 times at 50 ms each, so it waits about 10 seconds for a visible Form1.
        For i = 1 To 200
            shown = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
            If shown IsNot Nothing AndAlso shown.Visible Then Exit For
            Thread.Sleep(50)
        Next
        Assert.NotNull(shown)
        ' Invoke runs the read on the form's own UI thread.
        Assert.Equal("Label1", shown.Invoke(Function() shown.Controls("Label1").Text))
        shown.Invoke(Sub() shown.Close())
        ' Passes only if Main returns within 10 seconds of the form closing.
        Assert.True(program.Join(10000), "Main did not return after the main form closed")
    End Sub

    <Fact>
    Public Sub HelloSetsTheLabel()
        Assert.Equal("Hello World!!", ClickOnShownForm1("btnHello"))
    End Sub

    <Fact>
    Public Sub GoodbyeSetsTheLabel()
        Assert.Equal("Goodbye Cruel World!!", ClickOnShownForm1("btnGoodbye"))
    End Sub

    ''' <summary>
    ''' Shows a fresh Form1 on the test thread, clicks the named button and returns the label's
    ''' text, and Using disposes the form afterwards.
    ''' </summary>
    Private Function ClickOnShownForm1(ByVal button As String) As String
        Using form As New Form1()
            form.Show()
            DirectCast(form.Controls(button), Button).PerformClick()
            Return form.Controls("Label1").Text
        End Using
    End Function
End Class
