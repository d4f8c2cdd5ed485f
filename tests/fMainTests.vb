' Drives fMain as a user does: the form is shown (so fMain_Load runs), the input, unit and crystal are set,
' Convert is clicked and the result labels are read. Numbers are read back in the current culture.
Public Class fMainTests

    Private answered As New List(Of String)

    ' Shows fMain, converts, and answers every modal window the click opens with the next of the
    ' answers, from a timer that keeps firing inside the modal loops; a window beyond them is closed.
    ' Each answered window is written to answered as its caption, with the message of a message box
    ' (Mono keeps it in msgbox_text).
    Private Function Convert(ByVal input As String, ByVal unit As Integer, ByVal cryst As Integer,
                             ByVal ParamArray answers() As Action(Of Form)) As fMain
        Dim f As New fMain
        f.Show()
        f.tbInput.Text = input
        f.cbUnit.SelectedIndex = unit
        f.cbCryst.SelectedIndex = cryst
        Dim last As Form = Nothing
        Dim waited As Integer
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim w As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                If w Is f Then Exit Sub
                ' A window is answered again only when it stays open for a second after its answer.
                If w Is last AndAlso waited < 20 Then
                    waited += 1
                    Exit Sub
                End If
                last = w
                waited = 0
                Dim message = w.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                answered.Add(w.Text & If(message Is Nothing, "", ": " & message.GetValue(w)))
                Dim answer As Action(Of Form) = If(answered.Count <= answers.Length, answers(answered.Count - 1), Dismiss)
                w.BeginInvoke(answer, w)
            End Sub
        timer.Start()
        f.butConv.PerformClick()
        timer.Dispose()
        f.Close()
        Return f
    End Function

    Private Shared ReadOnly Dismiss As Action(Of Form) = Sub(w) w.Close()

    Private Shared Function Spacing(ByVal text As String) As Action(Of Form)
        Return Sub(w)
                   Dim d As fCrystD = w
                   d.tbCrystD.Text = text
                   d.butOK.PerformClick()
               End Sub
    End Function

    Private Shared Sub AssertResults(ByVal f As fMain, ByVal angle As Double, ByVal energy As Double, ByVal wavelength As Double)
        Assert.Equal(angle, CDbl(f.lblAngle.Text), 4)
        Assert.Equal(energy, CDbl(f.lblEnergy.Text), 2)
        Assert.Equal(wavelength, CDbl(f.lblWavelength.Text), 5)
    End Sub

    <Fact>
    Public Sub DegreeGivesEnergyAndWavelength()
        ' fMain's own start values: 12.7185 degrees on Si(111).
        Dim f = Convert("12.7185", 0, 0)
        Assert.Empty(answered)
        AssertResults(f, 12.7185, 8980.3, 1.38062)
    End Sub

    <Fact>
    Public Sub EnergyGivesAngleAndWavelength()
        AssertResults(Convert("10000", 1, 0), 11.4032, 10000, 1.23984)
    End Sub

    <Fact>
    Public Sub WavelengthGivesEnergyAndAngle()
        AssertResults(Convert("1", 2, 0), 9.1758, 12398.41, 1)
    End Sub

    <Theory>
    <InlineData(1, 17195.93, 0.72101)>
    <InlineData(2, 26940.9, 0.46021)>
    Public Sub OtherCrystalsUseTheirOwnSpacing(ByVal cryst As Integer, ByVal energy As Double, ByVal wavelength As Double)
        AssertResults(Convert("12.7185", 0, cryst), 12.7185, energy, wavelength)
    End Sub

    <Theory>
    <InlineData("", "You must enter the value !!!")>
    <InlineData("0", "Input value must be positive !!!")>
    <InlineData("abc", "Input value must be a number !!!")>
    Public Sub BadInputIsRefusedWithoutResult(ByVal input As String, ByVal message As String)
        Dim f = Convert(input, 0, 0, Dismiss)
        Assert.Equal({"Error: " & message}, answered)
        Assert.Equal("", f.lblAngle.Text & f.lblEnergy.Text & f.lblWavelength.Text)
    End Sub

    <Fact>
    Public Sub UserDefinedCrystalAsksForTheSpacing()
        ' Bragg's law with d = 2 A at 12.7185 degrees.
        Dim f = Convert("12.7185", 0, 3, Spacing("2"))
        Assert.Equal({"Crystal D"}, answered)
        AssertResults(f, 12.7185, 14078.91, 0.88064)
    End Sub

    <Fact>
    Public Sub UserDefinedSpacingIsAskedAgainUntilPositiveNumber()
        Dim f = Convert("12.7185", 0, 3, Spacing(""), Dismiss, Spacing("0"), Dismiss, Spacing("abc"), Dismiss, Spacing("2"))
        Assert.Equal({"Crystal D", "Error: You must enter the value !!!", "Crystal D",
                      "Error: Input value must be positive !!!", "Crystal D",
                      "Error: Input value must be a number !!!", "Crystal D"}, answered)
        AssertResults(f, 12.7185, 14078.91, 0.88064)
    End Sub

End Class
