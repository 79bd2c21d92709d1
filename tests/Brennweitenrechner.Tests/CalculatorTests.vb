Imports Brennweitenrechner

''' <summary>The three tabs as Timer1 computes them from what is typed.</summary>
Public Class CalculatorTests

    ''' <summary>
    ''' Raising Tick on Timer1 runs the same handler the running timer would. Each test gets one
    ''' full recalculation of all three tabs without a message loop, so every test sets its boxes
    ''' first and only then calls this.
    ''' </summary>
    Private Shared Sub Tick(ByVal main As Brenweitenrechner)
        Raise(main.Timer1, "Tick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' With the default 1/3'' sensor, 10 m distance and 4 m width give 12 mm, which fits 4.8 times
    ''' distance over width. The 3 m picture height is 4 m times 3/4. The spaces inside the expected
    ''' texts are part of what the labels show and must match exactly.
    ''' </summary>
    <Fact>
    Public Sub FocalLengthByWidthForTheChosenSensor()
        Using main As New Brenweitenrechner()
            main.entfernungb.Text = "10"
            main.breiteb.Text = "4"
            Tick(main)
            Assert.Equal("Benötigte Brennweite: 12 mm", main.brennweiteb.Text)
            Assert.Equal(" Berechnung für 1/3'' Sensor ", main.sensorinfob.Text)
            Assert.Equal(" 12 mm ", main.visualbwb.Text)
            Assert.Equal(" 4 m ", main.visualbreiteb.Text)
            Assert.Equal("3 m", main.visualhoeheb.Text)
            Assert.Equal(" 10 m ", main.visualentfb.Text)
            ' Only the sensor changes here, so the step from 12 to 22 mm comes from the larger
            ' sensor alone, and the sensor label follows the checked button.
            main.zoll_2_3b.Checked = True
            Tick(main)
            Assert.Equal("Benötigte Brennweite: 22 mm", main.brennweiteb.Text)
            Assert.Equal(" Berechnung für 2/3'' Sensor ", main.sensorinfob.Text)
        End Using
    End Sub

    ''' <summary>
    ''' On the height tab, 10 m and 3 m give 12 mm, which fits 3.6 times distance over height, and
    ''' the 4 m width is derived back from that.
    ''' </summary>
    <Fact>
    Public Sub FocalLengthByHeight()
        Using main As New Brenweitenrechner()
            main.entfernungh.Text = "10"
            main.hoeheh.Text = "3"
            Tick(main)
            Assert.Equal("Benötigte Brennweite: 12 mm", main.brennweiteh.Text)
            Assert.Equal(" Berechnung für 1/3'' Sensor ", main.sensorinfoh.Text)
            Assert.Equal(" 12 mm ", main.visualbwh.Text)
            Assert.Equal(" 3 m ", main.visualhoeheh.Text)
            Assert.Equal("4 m", main.visualbreiteh.Text)
            Assert.Equal(" 10 m ", main.visualentfh.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Each row checks one radio button in the entoderbrbw group by its control name, sets 12 mm
    ''' and the value that mode reads, and expects the other two sizes. A '|' in the expected text
    ''' stands for a line break and is swapped in below.
    ''' </summary>
    <Theory>
    <InlineData("entferungbw", "10", "Bildbreite beträgt 4 m | Bildhöhe beträgt 3 m", "10 m ", "4 m", "3 m")>
    <InlineData("breitebw", "4", " Entferung beträgt 10 m| Bildhöhe beträgt 3 m", "10 m", "4 m ", "3 m")>
    <InlineData("hoehebw", "3", " Entferung beträgt 10 m|Breite beträgt 4 m", "10 m ", "4 m ", "3 m ")>
    Public Sub ImageFieldByFocalLengthInEachMode(ByVal mode As String, ByVal value As String, ByVal text As String,
                                                 ByVal distance As String, ByVal width As String, ByVal height As String)
        Using main As New Brenweitenrechner()
            DirectCast(main.entoderbrbw.Controls(mode), RadioButton).Checked = True
            main.bwbw.Text = "12"
            main.wertbw.Text = value
            Tick(main)
            Assert.Equal(text.Replace("|", vbNewLine), main.textbw.Text)
            Assert.Equal(" Berechnung für 1/3'' Sensor ", main.sensorinfobw.Text)
            Assert.Equal(" 12 mm ", main.visualbwbw.Text)
            Assert.Equal(distance, main.visualentfbw.Text)
            Assert.Equal(width, main.visualbreitebw.Text)
            Assert.Equal(height, main.visualhoehebw.Text)
        End Using
    End Sub

    ''' <summary>
    ''' '-1.5+' shows both rules at once: the dot becomes a comma and the signs go, leaving '1,5' in
    ''' every box. Then 1,5 m over 1,5 m gives exactly the 4,8 mm factor, which shows the comma is
    ''' read as the decimal mark.
    ''' </summary>
    <Fact>
    Public Sub EveryBoxTurnsDotsIntoCommasAndDropsSigns()
        Using main As New Brenweitenrechner()
            Dim boxes = {main.entfernungb, main.breiteb, main.entfernungh, main.hoeheh, main.bwbw, main.wertbw}
            For Each box In boxes
                box.Text = "-1.5+"
            Next
            Tick(main)
            For Each box In boxes
                Assert.Equal("1,5", box.Text)
            Next
            Assert.Equal("Benötigte Brennweite: 4,8 mm", main.brennweiteb.Text)
        End Using
    End Sub

    ''' <summary>
    ''' There are three rounds: all boxes empty, then only the second value of each tab, then only
    ''' the first. Each round expects the tab's own prompt, with the wording and spacing the form
    ''' writes.
    ''' </summary>
    <Fact>
    Public Sub EmptyBoxesGiveTheirPrompts()
        Using main As New Brenweitenrechner()
            Tick(main)
            Assert.Equal("Bitte Entfernung zum Objekt " & vbNewLine & " und Objektbreite eingeben", main.brennweiteb.Text)
            Assert.Equal("Bitte Entfernung zum Objekt" & vbNewLine & "und Objekthöhe eingeben", main.brennweiteh.Text)
            Assert.StartsWith("Bitte die Brennweite und Wahlweise: ", main.textbw.Text)
            main.breiteb.Text = "4"
            main.hoeheh.Text = "3"
            main.wertbw.Text = "10"
            Tick(main)
            Assert.Equal("Bitte Entfernung zum Objekt eingeben!", main.brennweiteb.Text)
            Assert.Equal("Bitte Entfernung zum Objekt eingeben", main.brennweiteh.Text)
            Assert.Equal("Bitte die Brennweite eingeben!!!", main.textbw.Text)
            main.breiteb.Text = ""
            main.hoeheh.Text = ""
            main.wertbw.Text = ""
            main.entfernungb.Text = "10"
            main.entfernungh.Text = "10"
            main.bwbw.Text = "12"
            Tick(main)
            Assert.Equal(" Bitte Objektbreite eingeben!", main.brennweiteb.Text)
            Assert.Equal("Bitte Objekthöhe eigeben", main.brennweiteh.Text)
            Assert.Equal("Bitte die Entfernung," & vbNewLine & "Objektbreite oder Objekthöhe eingeben!", main.textbw.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Text that is not a number is reported as wrong input. The width and height tabs word it '
    ''' Falsche Eigabe! ', while the focal length tab writes ' Falsche Eingabe! ', so each assertion
    ''' keeps its own spelling.
    ''' </summary>
    <Fact>
    Public Sub NonNumbersAreWrongInput()
        Using main As New Brenweitenrechner()
            main.entfernungh.Text = "zehn"
            main.hoeheh.Text = "3"
            main.bwbw.Text = "12"
            main.wertbw.Text = "x"
            Tick(main)
            Assert.Equal(" Falsche Eigabe! ", main.brennweiteh.Text)
            ' The focal length tab is checked only after the height tab's distance is cleared,
            ' with 'x' still in its value box.
            main.entfernungh.Text = ""
            Tick(main)
            Assert.Equal(" Falsche Eingabe! ", main.textbw.Text)
            main.entfernungb.Text = "10"
            ' A lone dot is first turned into a comma and then fails as a number.
            main.breiteb.Text = "."
            Tick(main)
            Assert.Equal(",", main.breiteb.Text)
            Assert.Equal(" Falsche Eigabe! ", main.brennweiteb.Text)
        End Using
    End Sub

    ''' <summary>
    ''' A 1/8'' sensor at 1 m over 10 m yields a focal length under the limit the test name gives.
    ''' The tab then shows the refusal text and leaves the focal length drawing empty.
    ''' </summary>
    <Fact>
    Public Sub FocalLengthsUnder019MillimetresAreNotPossible()
        Using main As New Brenweitenrechner()
            main.zoll_1_8b.Checked = True
            main.zoll_1_8h.Checked = True
            main.entfernungb.Text = "1"
            main.breiteb.Text = "10"
            main.entfernungh.Text = "1"
            main.hoeheh.Text = "10"
            Tick(main)
            Assert.Equal(" Mit dieser Sensorgröße " & vbNewLine & "nicht möglich! ", main.brennweiteb.Text)
            Assert.Equal("", main.visualbwb.Text)
            ' Changing the width box leaves the height tab at 1 m and 10 m, so its refusal is read
            ' after a second tick.
            main.breiteb.Text = "1"
            Tick(main)
            Assert.Equal(" Mit dieser Sensorgröße " & vbNewLine & "nicht möglich! ", main.brennweiteh.Text)
        End Using
    End Sub

End Class
