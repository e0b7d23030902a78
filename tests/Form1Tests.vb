''' <summary>
''' xUnit tests that drive Form1 through its named controls. One runs the entry point on an STA
''' thread, polls for a Form1 with a handle, checks the start labels, clicks stop and waits for the
''' entry point to return. The other shows a form and checks the displayed estimate.
''' </summary>
Public Class Form1Tests

    Private Shared Sub Click(form As Form, name As String)
        ' Invoke runs the click on the thread that owns the form's handle.
        form.Invoke(New MethodInvoker(Sub() CType(form.Controls(name), Button).PerformClick()))
    End Sub

    <Fact>
    Public Sub MainOpensForm1AndStopButtonEndsIt()
        Dim main As New Thread(AddressOf Form1.Main)
        ' Windows Forms needs a single-threaded apartment.
        main.SetApartmentState(ApartmentState.STA)
        main.Start()

        Dim form As Form = Nothing
        Dim deadline = Date.Now.AddSeconds(30)
        ' Poll every 100 ms for up to 30 s.
        Do While form Is Nothing AndAlso Date.Now < deadline
            Thread.Sleep(100)
            For Each open As Form In Application.OpenForms
                If TypeOf open Is Form1 AndAlso open.IsHandleCreated Then form = open
            Next
        Loop
        Assert.NotNull(form)
        Assert.Equal("開始", form.Controls("StartButton").Text)
        Assert.Equal("0", form.Controls("Paitotal").Text)

        Click(form, "StopButton")
        Assert.True(main.Join(30000), "Main did not return after 終了")
    End Sub

    <Fact>
    Public Sub StartButtonShowsAnEstimateOfPi()
        Using form As New Form1
            form.Show()
            CType(form.Controls("NumericUpDown"), NumericUpDown).Value = 100000
            Click(form, "StartButton")
            Dim pai = CDbl(form.Controls("Paitotal").Text)
            Assert.InRange(pai, 3.1, 3.2)
        End Using
    End Sub

End Class
