' Works out the focal length a lens needs so a camera sensor covers a given object width or height
' at a given distance. It can also run the other way, from a known focal length to the covered
' area or distance, using three groups of text boxes and sensor-size radio buttons. A timer tick
' recalculates all three calculators in turn: it cleans each input box, shows a prompt while a box
' is empty, and otherwise writes the result and diagram labels. The form can be dragged from any
' bare point of its surface through a hit-test override. Minimizing it, or pressing the tray
' button, hides it behind a tray icon that restores it when clicked.
Imports System.Windows
Public Class Brenweitenrechner

    ''' <summary>
    ''' Passes the Long on to Thread.Sleep through an implicit narrowing to its Integer overload,
    ''' blocking whatever thread calls it, which here is the UI thread.
    ''' </summary>
    Private Sub Sleep(ByVal milliseconds As Long)
        System.Threading.Thread.Sleep(milliseconds)
    End Sub

    ''' <summary>
    ''' Load runs before the form is first shown, so the 2500 ms sleep delays its appearance by that
    ''' long, and the UI thread handles no messages in the meantime.
    ''' </summary>
    Private Sub rechner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Sleep(2500)
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        ' Bestimmt die aktuelle Versionsnummer und zeigt diese auf dem Bildschirm
        Me.LabelVersion.Text = String.Format("V:{0}.{1}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build)


    End Sub
    'hier wird das Form auderhalb sénes Rahmens bewehgt!

    Private Const WM_NCHITTEST As Integer = &H84
    ''' <summary>
    ''' WM_NCHITTEST asks the window which part of it lies under the cursor; HTCLIENT and HTCAPTION
    ''' are the standard answers for the client area and the title bar.
    ''' </summary>
    Private Const HTCLIENT As Integer = &H1
    Private Const HTCAPTION As Integer = &H2

    ''' <summary>
    ''' Lets the default window procedure answer the hit test first, then relabels a plain
    ''' client-area hit as a caption hit, so Windows starts a window drag when the mouse is pressed
    ''' on bare form surface. Borders and child controls, which receive their own messages, keep
    ''' their normal behaviour.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case m.Msg
            Case WM_NCHITTEST
                MyBase.WndProc(m)
                ' The check has to come after MyBase.WndProc, because that call sets m.Result;
                ' relabelling only HTCLIENT leaves resize borders and other areas as they are.
                If (m.Result.ToInt32 = HTCLIENT) Then m.Result = CType(HTCAPTION, IntPtr)
            Case Else
                MyBase.WndProc(m)
        End Select
    End Sub


    ''' <summary>
    ''' A minimized window loses its taskbar button and goes to the tray, as the tray button sends it.
    ''' </summary>
    Private Sub rechner_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        'Wenn unten links das Minimeren geklickt wird soll das Form im Tray verschwinden
        If Me.WindowState = FormWindowState.Minimized Then
            ' The taskbar button is removed first, so that only the tray icon stands for the
            ' window; gotray_Click then hides the form and shows the icon. When trayicon_Click
            ' later sets WindowState to Normal, this handler fires again, but the Minimized test
            ' then fails.
            Me.ShowInTaskbar = False
            gotray_Click(sender, e)
        End If

    End Sub
    'Mauseffekte Symbole oben links
    Private Sub but_gotray_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles but_gotray.MouseMove
        ' MouseMove fires over and over while the pointer is on the button, so the hover image is
        ' set again on every move, and it also replaces the pressed image if the mouse moves while
        ' held down.
        Me.but_gotray.BackgroundImage = My.Resources.button_totray_over
    End Sub

    Private Sub but_gotray_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_gotray.MouseLeave
        Me.but_gotray.BackgroundImage = My.Resources.button_totray
    End Sub

    ''' <summary>
    ''' The pressed image stays until MouseUp or MouseLeave puts the normal image back.
    ''' </summary>
    Private Sub but_gotray_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles but_gotray.MouseDown
        Me.but_gotray.BackgroundImage = My.Resources.button_totray_klick

    End Sub
    Private Sub but_gotray_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles but_gotray.MouseUp
        Me.but_gotray.BackgroundImage = My.Resources.button_totray
    End Sub
    'Wenn unten links mit minuszeichen geklickt wird soll das Form im Tray verschwinden
    Private Sub gotray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_gotray.Click
        ' Hide keeps the form and the values in its boxes, so trayicon_Click can bring it back
        ' with Show; the icon becomes visible only here, after the form is gone.
        Me.Hide()
        Me.trayicon.Visible = True
    End Sub
    ''' <summary>
    ''' Acts only while the form is hidden, so clicks on the icon while the window is up do nothing.
    ''' The icon is hidden again, so it shows only while the form sits in the tray. WindowState is
    ''' set after Show to undo the minimized state that sent the form there.
    ''' </summary>
    Private Sub trayicon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trayicon.Click
        If Me.Visible = False Then
            Me.trayicon.Visible = False
            Me.Show()
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub


    ''' <summary>
    ''' but_close.Click has two handlers: this one only sets the pressed image, while
    ''' but_close_Click_1 closes the form.
    ''' </summary>
    Private Sub but_close_down(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_close.Click
        Me.but_close.BackgroundImage = My.Resources.button_close_klick
    End Sub

    Private Sub but_close_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles but_close.MouseMove
        Me.but_close.BackgroundImage = My.Resources.button_close_over
    End Sub

    Private Sub but_close_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_close.MouseLeave
        Me.but_close.BackgroundImage = My.Resources.button_close
    End Sub

    Private Sub but_close_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles but_close.MouseDown
        Me.but_close.BackgroundImage = My.Resources.button_close_klick
    End Sub

    Private Sub but_close_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles but_close.MouseUp
        Me.but_close.BackgroundImage = My.Resources.button_close
    End Sub
    Private Sub but_close_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' but_info uses Image rather than BackgroundImage, unlike the two other buttons, but it
    ''' follows the same hover, press and release pattern.
    ''' </summary>
    Private Sub but_info_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles but_info.MouseMove
        Me.but_info.Image = My.Resources.button_info_over
    End Sub
    Private Sub but_info_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles but_info.MouseDown
        Me.but_info.Image = My.Resources.button_info_klick
    End Sub

    Private Sub but_info_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles but_info.MouseUp
        Me.but_info.Image = My.Resources.button_info
    End Sub
    Private Sub but_info_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_info.Click
        info_v2.Show()

    End Sub
    Private Sub but_info_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_info.MouseLeave
        Me.but_info.Image = My.Resources.button_info
    End Sub

    ''' <summary>
    ''' Recomputes all three calculators on every tick rather than on text-change events, so results
    ''' follow typing within one timer interval. The order is the width calculator (…b boxes), then
    ''' the height calculator (…h), then the check calculator (…bw). The "Falsche Eingabe" and
    ''' "nicht möglich" branches use Exit Sub, which also skips every later section for that tick,
    ''' so those labels keep their old text until the earlier inputs work again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick  'damit alles reaktuell gerechnet wird!

        ' Rechnen im Brenweitenrechner
        'Brennweiterechner
        ' Eingaben auf Text prüfen

        ' ein Punkt kann nicht eingegeben werden
        If entfernungb.Text = "." Then
            entfernungb.Text = ""
            ' Assigning Text resets the caret to the start, so each rewrite moves it back to the
            ' end so that typing carries on in order.
            entfernungb.SelectionStart = entfernungb.Text.Length
        ElseIf breiteb.Text = "." Then
            breiteb.SelectionStart = breiteb.Text.Length
        End If

        'Es dürfen keine Punkte oder Kommas eingegeben werden
        If InStr(1, entfernungb.Text, ".") > 0 Then
            ' Every point becomes a comma (count -1 means all occurrences), so "2.5" becomes
            ' "2,5". The string-to-Double conversions below use the current culture, and the
            ' sensor constants are written with commas too, so the arithmetic relies on a culture
            ' with comma decimals.
            entfernungb.Text = Replace(entfernungb.Text, ".", ",", 1, -1)
            entfernungb.SelectionStart = entfernungb.Text.Length

        End If

        ' Es dürfen keienMinus eingegeben werden
        If InStr(1, entfernungb.Text, "-") > 0 Then
            ' Stripping every minus sign keeps the values non-negative, for example "-10" becomes
            ' "10", so no negative focal length can come out.
            entfernungb.Text = Replace(entfernungb.Text, "-", "", 1, -1)
            entfernungb.SelectionStart = entfernungb.Text.Length

        End If

        'Es dürfen keine Pluszeichen folgen
        If InStr(1, entfernungb.Text, "+") > 0 Then
            ' Plus signs are stripped the same way; letters and other characters are left for the
            ' IsNumeric test below to reject.
            entfernungb.Text = Replace(entfernungb.Text, "+", "", 1, -1)
            entfernungb.SelectionStart = entfernungb.Text.Length

        End If


        ' beim Adapter breite
        'Es dürfen keine Punkte oder Kommas eingegeben werden
        If InStr(1, breiteb.Text, ".") > 0 Then
            ' The width box gets the same three clean-ups as the distance box, each followed by
            ' moving the caret to the end.
            breiteb.Text = Replace(breiteb.Text, ".", ",", 1, -1)
            breiteb.SelectionStart = breiteb.Text.Length

        End If

        ' Es dürfen keienMinus eingegeben werden
        If InStr(1, breiteb.Text, "-") > 0 Then
            breiteb.Text = Replace(breiteb.Text, "-", "", 1, -1)
            breiteb.SelectionStart = breiteb.Text.Length

        End If

        'Es dürfen keine Pluszeichen folgen
        If InStr(1, breiteb.Text, "+") > 0 Then
            breiteb.Text = Replace(breiteb.Text, "+", "", 1, -1)
            breiteb.SelectionStart = breiteb.Text.Length

        End If

        ' Only one prompt shows: both boxes empty, then distance empty, then width empty. These
        ' prompt branches don't exit, so the height and check calculators still run; text such as
        ' "12a" fails IsNumeric and ends the tick.
        If entfernungb.Text.Length = 0 And breiteb.Text.Length = 0 Then
            brennweiteb.Text = "Bitte Entfernung zum Objekt " & vbNewLine & " und Objektbreite eingeben"
        ElseIf entfernungb.Text.Length = 0 Then
            brennweiteb.Text = "Bitte Entfernung zum Objekt eingeben!"
        ElseIf breiteb.Text.Length = 0 Then
            brennweiteb.Text = " Bitte Objektbreite eingeben!"
        ElseIf (Not (IsNumeric(entfernungb.Text)) Or Not (IsNumeric(breiteb.Text))) Then
            brennweiteb.Text = " Falsche Eigabe! "
            Exit Sub

        Else

            'Sensorgröße berücksichtigen
            Dim sensorbreiteb As Double
            Dim sensorhoeheb As Double
            ' Each radio button maps to a sensor width and height in millimetres, for example 8.8
            ' × 6.6 for 2/3", given as comma strings converted to Double. If no button is checked,
            ' both stay 0, the result rounds to 0 and the "nicht möglich" text appears, while
            ' sensorinfob keeps its old text.
            If zoll_2_3b.Checked = True Then
                sensorbreiteb = "8,8"
                sensorhoeheb = "6,6"
                sensorinfob.Text = " Berechnung für 2/3'' Sensor "
            ElseIf zoll_1_2b.Checked Then
                sensorbreiteb = "6,4"
                sensorhoeheb = "4,8"
                sensorinfob.Text = " Berechnung für 1/2'' Sensor "
            ElseIf zoll_1_3b.Checked Then
                sensorbreiteb = "4,8"
                sensorhoeheb = "3,6"
                sensorinfob.Text = " Berechnung für 1/3'' Sensor "
            ElseIf zoll_1_4b.Checked Then
                sensorbreiteb = "3,2"
                sensorhoeheb = "2,4"
                sensorinfob.Text = " Berechnung für 1/4'' Sensor "
            ElseIf zoll_1_6b.Checked Then
                sensorbreiteb = "2,5"
                sensorhoeheb = "1,8"
                sensorinfob.Text = " Berechnung für 1/6'' Sensor "
            ElseIf zoll_1_8b.Checked Then
                sensorbreiteb = "1,6"
                sensorhoeheb = "1,2"
                sensorinfob.Text = " Berechnung für 1/8'' Sensor "
            End If

            Dim ergebnisB As Double
            ' By similar triangles, focal length in mm = distance × sensor width / object width;
            ' distance and width share a unit, which cancels out. For example, distance 10, width
            ' 4 on a 1/3" sensor gives 10 × 4.8 / 4 = 12 mm. The text operands are converted to
            ' Double by the * and / operators.
            ergebnisB = Math.Round(entfernungb.Text * sensorbreiteb / breiteb.Text, 2)
            'Prüfen ob eine Brennweite möglich ist!
            If ergebnisB < "0,19" Then
                brennweiteb.Text = " Mit dieser Sensorgröße " & vbNewLine & "nicht möglich! "
                Exit Sub
            End If
            brennweiteb.Text = "Benötigte Brennweite: " & ergebnisB & " mm"

            visualbwb.Text = " " & ergebnisB & " mm "
            visualbreiteb.Text = " " & breiteb.Text & " m "
            ' The covered height follows from the same triangle with the sensor height, divided by
            ' the already rounded focal length: 10 × 3.6 / 12 = 3 m in the example above.
            visualhoeheb.Text = Math.Round((entfernungb.Text * sensorhoeheb) / ergebnisB, 2) & " m"
            visualentfb.Text = " " & entfernungb.Text & " m "
        End If
        ' The height calculator repeats the same clean-up on entfernungh and hoeheh; as with
        ' breiteb, a lone "." in hoeheh is only followed by the caret move.
        If entfernungh.Text = "." Then
            entfernungh.Text = ""
            entfernungh.SelectionStart = entfernungh.Text.Length
        ElseIf hoeheh.Text = "." Then
            hoeheh.SelectionStart = hoeheh.Text.Length
        End If

        If InStr(1, entfernungh.Text, ".") > 0 Then
            entfernungh.Text = Replace(entfernungh.Text, ".", ",", 1, -1)
            entfernungh.SelectionStart = entfernungh.Text.Length

        End If

        If InStr(1, entfernungh.Text, "-") > 0 Then
            entfernungh.Text = Replace(entfernungh.Text, "-", "", 1, -1)
            entfernungh.SelectionStart = entfernungh.Text.Length

        End If


        If InStr(1, entfernungh.Text, "+") > 0 Then
            entfernungh.Text = Replace(entfernungh.Text, "+", "", 1, -1)
            entfernungh.SelectionStart = entfernungh.Text.Length

        End If


        ' beim Adapterhöhe

        If InStr(1, hoeheh.Text, ".") > 0 Then
            hoeheh.Text = Replace(hoeheh.Text, ".", ",", 1, -1)
            hoeheh.SelectionStart = hoeheh.Text.Length

        End If

        If InStr(1, hoeheh.Text, "-") > 0 Then
            hoeheh.Text = Replace(hoeheh.Text, "-", "", 1, -1)
            hoeheh.SelectionStart = hoeheh.Text.Length

        End If

        If InStr(1, hoeheh.Text, "+") > 0 Then
            hoeheh.Text = Replace(hoeheh.Text, "+", "", 1, -1)
            hoeheh.SelectionStart = hoeheh.Text.Length

        End If


        ' Same prompt order as in the width calculator, for the distance and the object height.
        If entfernungh.Text.Length = 0 And hoeheh.Text.Length = 0 Then
            brennweiteh.Text = "Bitte Entfernung zum Objekt" & vbNewLine & "und Objekthöhe eingeben"
        ElseIf entfernungh.Text.Length = 0 Then
            brennweiteh.Text = "Bitte Entfernung zum Objekt eingeben"
        ElseIf hoeheh.Text.Length = 0 Then
            brennweiteh.Text = "Bitte Objekthöhe eigeben"
        ElseIf (Not (IsNumeric(entfernungh.Text)) Or Not (IsNumeric(hoeheh.Text))) Then
            brennweiteh.Text = " Falsche Eigabe! "
            Exit Sub
        Else

            'Sensorgröße berüksichtigen
            Dim sensorbreiteh As Double
            Dim sensorhoeheh As Double
            ' Same sensor table as above; with no button checked, both sizes stay 0 and the result
            ' is reported as impossible.
            If zoll_2_3h.Checked = True Then
                sensorbreiteh = "8,8"
                sensorhoeheh = "6,6"
                sensorinfoh.Text = " Berechnung für 2/3'' Sensor "
            ElseIf zoll_1_2h.Checked Then
                sensorbreiteh = "6,4"
                sensorhoeheh = "4,8"
                sensorinfoh.Text = " Berechnung für 1/2'' Sensor "
            ElseIf zoll_1_3h.Checked Then
                sensorbreiteh = "4,8"
                sensorhoeheh = "3,6"
                sensorinfoh.Text = " Berechnung für 1/3'' Sensor "
            ElseIf zoll_1_4h.Checked Then
                sensorbreiteh = "3,2"
                sensorhoeheh = "2,4"
                sensorinfoh.Text = " Berechnung für 1/4'' Sensor "
            ElseIf zoll_1_6h.Checked Then
                sensorbreiteh = "2,5"
                sensorhoeheh = "1,8"
                sensorinfoh.Text = " Berechnung für 1/6'' Sensor "
            ElseIf zoll_1_8h.Checked Then
                sensorbreiteh = "1,6"
                sensorhoeheh = "1,2"
                sensorinfoh.Text = " Berechnung für 1/8'' Sensor "
            End If


            'Brennweite berechnen

            Dim ergebnisH As Double
            ' Here the object height is given: focal length = distance × sensor height / object
            ' height. For example, distance 10, height 3 on a 1/3" sensor gives 10 × 3.6 / 3 = 12
            ' mm.
            ergebnisH = Math.Round(entfernungh.Text * sensorhoeheh / hoeheh.Text, 2)
            'Prüfen ob eine Brennweite möglich ist!
            If ergebnisH < "0,19" Then
                brennweiteh.Text = " Mit dieser Sensorgröße " & vbNewLine & "nicht möglich! "
                Exit Sub
            End If
            brennweiteh.Text = "Benötigte Brennweite: " & ergebnisH & " mm"

            visualbwh.Text = " " & ergebnisH & " mm "
            visualhoeheh.Text = " " & hoeheh.Text & " m "
            ' The covered width is distance × sensor width / focal length: 10 × 4.8 / 12 = 4 m in
            ' the example above.
            visualbreiteh.Text = "" & Math.Round((entfernungh.Text * sensorbreiteh) / ergebnisH, 2) & " m"
            visualentfh.Text = " " & entfernungh.Text & " m "
        End If

        'Rechnen im Prüfungsrecher
        ' Eingaben auf Text prüfen

        ' ein Punkt kann nicht eingegeben werden
        If bwbw.Text = "." Then
            bwbw.Text = ""
            bwbw.SelectionStart = bwbw.Text.Length
        ElseIf wertbw.Text = "." Then
            wertbw.Text = ""
            wertbw.SelectionStart = wertbw.Text.Length
        End If

        'Bw Box prüfen
        '--------------
        'Es dürfen keine Punkte oder Kommas eingegeben werden
        If InStr(1, bwbw.Text, ".") > 0 Then
            bwbw.Text = Replace(bwbw.Text, ".", ",", 1, -1)
            bwbw.SelectionStart = bwbw.Text.Length


        End If

        ' Es dürfen keienMinus eingegeben werden
        If InStr(1, bwbw.Text, "-") > 0 Then
            bwbw.Text = Replace(bwbw.Text, "-", "", 1, -1)
            bwbw.SelectionStart = bwbw.Text.Length


        End If

        'Es dürfen keine Pluszeichen folgen
        If InStr(1, bwbw.Text, "+") > 0 Then
            bwbw.Text = Replace(bwbw.Text, "+", "", 1, -1)
            bwbw.SelectionStart = bwbw.Text.Length


        End If


        'wert Box prüfen
        '-----------------
        'Es dürfen keine Punkte oder Kommas eingegeben werden
        If InStr(1, wertbw.Text, ".") > 0 Then
            wertbw.Text = Replace(wertbw.Text, ".", ",", 1, -1)
            wertbw.SelectionStart = wertbw.Text.Length

        End If

        ' Es dürfen keienMinus eingegeben werden
        If InStr(1, wertbw.Text, "-") > 0 Then
            wertbw.Text = Replace(wertbw.Text, "-", "", 1, -1)
            wertbw.SelectionStart = wertbw.Text.Length


        End If

        'Es dürfen keine Pluszeichen folgen
        If InStr(1, wertbw.Text, "+") > 0 Then
            wertbw.Text = Replace(wertbw.Text, "+", "", 1, -1)
            wertbw.SelectionStart = wertbw.Text.Length


        End If


        ' Same prompt order as the other two calculators: both empty, then focal length empty,
        ' then the value empty.
        If bwbw.Text.Length = 0 And wertbw.Text.Length = 0 Then
            textbw.Text = "Bitte die Brennweite und Wahlweise: " & vbNewLine & "die Entfernung zum Objekt, " & vbNewLine & "Objektbreite oder die Objekthöhe eingeben!"
        ElseIf bwbw.Text.Length = 0 Then
            textbw.Text = "Bitte die Brennweite eingeben!!!"
        ElseIf wertbw.Text.Length = 0 Then
            textbw.Text = "Bitte die Entfernung," & vbNewLine & "Objektbreite oder Objekthöhe eingeben!"
        ElseIf (Not (IsNumeric(bwbw.Text)) Or Not (IsNumeric(wertbw.Text))) Then
            textbw.Text = " Falsche Eingabe! "
            Exit Sub

        Else

            ' Sensorgröße berücksichtigen

            Dim sensorbreitebw As Double
            Dim sensorhoehebw As Double
            ' Same sensor table as the width and height calculators.
            If zoll_2_3bw.Checked = True Then
                sensorbreitebw = "8,8"
                sensorhoehebw = "6,6"
                sensorinfobw.Text = " Berechnung für 2/3'' Sensor "
            ElseIf zoll_1_2bw.Checked Then
                sensorbreitebw = "6,4"
                sensorhoehebw = "4,8"
                sensorinfobw.Text = " Berechnung für 1/2'' Sensor "
            ElseIf zoll_1_3bw.Checked Then
                sensorbreitebw = "4,8"
                sensorhoehebw = "3,6"
                sensorinfobw.Text = " Berechnung für 1/3'' Sensor "
            ElseIf zoll_1_4bw.Checked Then
                sensorbreitebw = "3,2"
                sensorhoehebw = "2,4"
                sensorinfobw.Text = " Berechnung für 1/4'' Sensor "
            ElseIf zoll_1_6bw.Checked Then
                sensorbreitebw = "2,5"
                sensorhoehebw = "1,8"
                sensorinfobw.Text = " Berechnung für 1/6'' Sensor "
            ElseIf zoll_1_8bw.Checked Then
                sensorbreitebw = "1,6"
                sensorhoehebw = "1,2"
                sensorinfobw.Text = " Berechnung für 1/8'' Sensor "
            End If


            'Wenn Entfernung vor gegeben ist.
            Dim bildbreiteBW As Double
            Dim bildhoeheBW As Double
            Dim entfernungwertbw As Double
            ' With the distance given, the covered width and height are each distance × sensor
            ' size / focal length. For example, distance 10 and focal length 12 on a 1/3" sensor
            ' give 4 m by 3 m.
            If entferungbw.Checked Then
                bildbreiteBW = Math.Round(wertbw.Text * sensorbreitebw / bwbw.Text, 2)
                bildhoeheBW = Math.Round(wertbw.Text * sensorhoehebw / bwbw.Text, 2)
                textbw.Text = "Bildbreite beträgt " & bildbreiteBW & " m " & vbNewLine & " Bildhöhe beträgt " & bildhoeheBW & " m"

                'Wenn Breite vor gegeben ist.
            ElseIf breitebw.Checked Then
                ' With the width given, the triangle is solved for distance, width × focal length
                ' / sensor width (4 × 12 / 4.8 = 10 m). The height then comes from that rounded
                ' distance (10 × 3.6 / 12 = 3 m).
                entfernungwertbw = Math.Round(wertbw.Text * bwbw.Text / sensorbreitebw, 2)
                bildhoeheBW = Math.Round(entfernungwertbw * sensorhoehebw / bwbw.Text, 2)
                textbw.Text = " Entferung beträgt " & entfernungwertbw & " m" & vbNewLine & " Bildhöhe beträgt " & bildhoeheBW & " m"

                'Wenn Höhe vorgegeben ist.
            ElseIf hoehebw.Checked Then
                ' With the height given, the distance is 3 × 12 / 3.6 = 10 m, and the width is
                ' then 10 × 4.8 / 12 = 4 m.
                entfernungwertbw = Math.Round(wertbw.Text * bwbw.Text / sensorhoehebw, 2)
                bildbreiteBW = Math.Round(entfernungwertbw * sensorbreitebw / bwbw.Text, 2)
                textbw.Text = " Entferung beträgt " & entfernungwertbw & " m" & vbNewLine & "Breite beträgt " & bildbreiteBW & " m"
            End If

            ' The focal-length label updates whenever the inputs are valid, but the result text
            ' and the other diagram labels change only when one of the three mode buttons is
            ' checked.
            visualbwbw.Text = " " & bwbw.Text & " mm "

            ' The diagram repeats the mode's results. In width mode, Zwischenergebniss recomputes
            ' the same rounded distance as entfernungwertbw; in distance mode, visualhoehebw
            ' recomputes bildhoeheBW.
            If entferungbw.Checked Then
                visualentfbw.Text = "" & wertbw.Text & " m "
                visualbreitebw.Text = "" & bildbreiteBW & " m"
                visualhoehebw.Text = "" & Math.Round(wertbw.Text * sensorhoehebw / bwbw.Text, 2) & " m"
            ElseIf breitebw.Checked Then
                visualbreitebw.Text = "" & wertbw.Text & " m "
                visualentfbw.Text = "" & Math.Round(wertbw.Text * bwbw.Text / sensorbreitebw, 2) & " m"
                Dim Zwischenergebniss As Double
                Zwischenergebniss = Math.Round(wertbw.Text * bwbw.Text / sensorbreitebw, 2)
                visualhoehebw.Text = "" & Math.Round(Zwischenergebniss * sensorhoehebw / bwbw.Text, 2) & " m"
            ElseIf hoehebw.Checked Then
                visualbreitebw.Text = "" & bildbreiteBW & " m "
                visualentfbw.Text = "" & entfernungwertbw & " m "
                ' In each mode the given value is shown as typed, with the comma that the clean-up
                ' put in.
                visualhoehebw.Text = "" & wertbw.Text & " m "
            End If

        End If
    End Sub
    ''' <summary>
    ''' Enter in the first box of each pair (entfernungb, entfernungh, bwbw) sends a Tab keystroke
    ''' through SendKeys, moving focus to the next control in tab order. The other box of each pair
    ''' moves focus straight back to its partner.
    ''' </summary>
    Private Sub entfernungb_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles entfernungb.KeyDown
        If (e.KeyCode = Keys.Enter) Then
           SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub breiteb_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles breiteb.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            entfernungb.Focus()
        End If
    End Sub
    Private Sub entfernungh_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles entfernungh.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub bwbw_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles bwbw.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub hoeheh_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles hoeheh.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            entfernungh.Focus()
        End If
    End Sub
    Private Sub wertbw_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles wertbw.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            bwbw.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Timer3_Tick and Timer2_Tick only set the info button's back colour, to transparent and to
    ''' red; neither has a Handles clause.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        but_info.BackColor = Color.Transparent
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        but_info.BackColor = Color.Red
    End Sub

End Class
