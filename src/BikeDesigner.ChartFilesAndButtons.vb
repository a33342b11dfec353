Partial Public Class BikeDesigner
    Inherits System.Windows.Forms.Form

    ' Deklaration von öffentlichen Variablen und Objekten



    ' Zeichnet Raster ins Diagramm

    Public Sub Diagrammraster()
        'Variablen mit Deklarierung
        Dim image As New Bitmap(570, 400)
        Dim y1Nenn, x1Max, y2Nenn, x2Max, y3Nenn, x3Max, y4Nenn, x4Max, y5Nenn, x5Max, y6Nenn, x6Max, xpo1, xpo2, xpo3, xpo4, xpo5, xpo6, i As Integer
        Dim y1, y2, y3, y4, y5, y6 As Integer

        Dim diagrammerstellung As Graphics = Graphics.FromImage(image)
        diagrammerstellung.Clear(Color.White)

        'Linie am linken Rand
        diagrammerstellung.DrawLine(New Pen(Color.Black, 2), 5, 5, 5, 395)
        'Linie am unteren Rand
        diagrammerstellung.DrawLine(New Pen(Color.Black, 2), 5, 395, 565, 395)
        'Loop für Raster X-Wert Darstellung
        For i = 385 To 5 Step -10
            ' Horizontal grid lines every 10 pixels, which is 10 speed units.
            diagrammerstellung.DrawLine(New Pen(Color.Gray), 5, i, 565, i)
        Next i
        'Loop für Kleine Schritte Y-Skala
        For i = 375 To 5 Step -20
            ' Axis ticks every 20 speed units.
            diagrammerstellung.DrawLine(New Pen(Color.Black, 2), 0, i, 5, i)
        Next i
        'Loop für Raster y-Wert Darstellung
        For i = 22 To 578 Step 17
            ' Vertical grid lines every 17 pixels, which is 500 rpm. The first line is at 22,
            ' i.e. 500 rpm. Lines past the 570-pixel width are clipped.
            diagrammerstellung.DrawLine(New Pen(Color.Gray), i, 5, i, 395)
        Next i
        'Loop für Kleine Schritte X-Skala
        For i = 39 To 578 Step 34
            ' Axis ticks every 34 pixels, which is 1000 rpm.
            diagrammerstellung.DrawLine(New Pen(Color.Black, 2), i, 395, i, 400)
        Next i


        ' These settings only affect what is drawn after them, so the grid is already
        ' finished. The curves and the translucent bands below use them.
        diagrammerstellung.CompositingQuality = Drawing2D.CompositingQuality.HighQuality ' Vordefinierte Einstellung, sorgt für höhere Qualität
        diagrammerstellung.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic ' Vordefinierte Einstellung, sorgt für hochwertige Interpolation

        'Zeichnung erster Gang
        If Not txbVmax1.Text = "" And Not txbVmax1.Text = "0" And IsNumeric(txbMaxdrehzahl.Text) And
            IsNumeric(txbNenndrehzahl.Text) And IsNumeric(txbPrimaer.Text) And IsNumeric(txbRadumfang.Text) Then
            ' Vnenn reads the primary ratio and the circumference, which may be blank while a
            ' speed box still shows an earlier value, so they are checked too.
            ' Pixel rows count one speed unit each, measured upward from the baseline at 395.
            ' For example, a Vmax of 120 gives y = 275. Any value above 395 lands above the
            ' top edge.
            y1 = 395 - CInt(txbVmax1.Text)
            ' y1Nenn is the height of the first-gear speed at rated rpm.
            y1Nenn = 395 - CInt(clsCalc.Vnenn(txbGang1.Text, txbNenndrehzahl.Text))

            ' The x axis uses 34 pixels per 1000 rpm, starting at the left axis at 5. For
            ' example, 8000 rpm gives 5 + 272 = 277. The visible width therefore covers about
            ' 16,470 rpm.
            xpo1 = 5 + CInt(34 * CDbl(txbNenndrehzahl.Text) / 1000)
            x1Max = 5 + CInt(34 * CDbl(txbMaxdrehzahl.Text) / 1000)

            ' The coloured segment runs from the origin (0 rpm, speed 0) to the rated point.
            ' The black segment then continues from there to max rpm at Vmax.
            diagrammerstellung.DrawLine(New Pen(Color.Red), 5, 395, xpo1, y1Nenn)
            diagrammerstellung.DrawLine(New Pen(Color.Black), xpo1, y1Nenn, x1Max, y1)
        End If


        'Zeichnung zweiter Gang
        If Not txbVmax2.Text = "" And Not txbVmax2.Text = "0" And IsNumeric(txbMaxdrehzahl.Text) And
            IsNumeric(txbNenndrehzahl.Text) And IsNumeric(txbPrimaer.Text) And IsNumeric(txbRadumfang.Text) Then
            y2 = 395 - CInt(txbVmax2.Text)
            y2Nenn = 395 - CInt(clsCalc.Vnenn(txbGang2.Text, txbNenndrehzahl.Text))

            xpo2 = 5 + CInt(34 * CDbl(txbNenndrehzahl.Text) / 1000)
            x2Max = 5 + CInt(34 * CDbl(txbMaxdrehzahl.Text) / 1000)

            'Wenn 2. Gang unmittelbar nach 1. Gang, dann x1 sonst x=5
            If Not txbGang1.Text = "0" And IsNumeric(txbGang1.Text) Then
                ' This overwrites xpo1 with the x position of clsCalc.Schaltdrehzahl(gang2,
                ' gang1) and pairs it with y1Nenn. The second-gear line therefore starts at
                ' first gear's rated-speed height, so the first-gear block must run before
                ' this one.
                xpo1 = 5 + CInt(34 * clsCalc.Schaltdrehzahl(txbGang2.Text, txbGang1.Text) / 1000)
                diagrammerstellung.DrawLine(New Pen(Color.DeepSkyBlue), xpo1, y1Nenn, xpo2, y2Nenn)
            Else
                diagrammerstellung.DrawLine(New Pen(Color.DeepSkyBlue), 5, 395, xpo2, y2Nenn)
            End If
            diagrammerstellung.DrawLine(New Pen(Color.Black), xpo2, y2Nenn, x2Max, y2)
        End If

        'Zeichnung dritter Gang
        If Not txbVmax3.Text = "" And Not txbVmax3.Text = "0" And IsNumeric(txbMaxdrehzahl.Text) And
            IsNumeric(txbNenndrehzahl.Text) And IsNumeric(txbPrimaer.Text) And IsNumeric(txbRadumfang.Text) Then
            y3 = 395 - CInt(txbVmax3.Text)
            y3Nenn = 395 - CInt(clsCalc.Vnenn(txbGang3.Text, txbNenndrehzahl.Text))

            xpo3 = 5 + CInt(34 * CDbl(txbNenndrehzahl.Text) / 1000)
            x3Max = 5 + CInt(34 * CDbl(txbMaxdrehzahl.Text) / 1000)

            'Wenn 3. Gang unmittelbar nach 2. Gang, dann x2Max
            If Not txbGang2.Text = "0" And IsNumeric(txbGang2.Text) Then
                ' Same pattern as second gear: the start point reuses y2Nenn from the block
                ' above, so the blocks must stay in gear order.
                xpo2 = 5 + CInt(34 * clsCalc.Schaltdrehzahl(txbGang3.Text, txbGang2.Text) / 1000)
                diagrammerstellung.DrawLine(New Pen(Color.Green), xpo2, y2Nenn, xpo3, y3Nenn)
            Else
                diagrammerstellung.DrawLine(New Pen(Color.Green), 5, 395, xpo3, y3Nenn)
            End If
            diagrammerstellung.DrawLine(New Pen(Color.Black), xpo3, y3Nenn, x3Max, y3)
        End If

        'Zeichnung 4.Gang
        If Not txbVmax4.Text = "" And Not txbVmax4.Text = "0" And IsNumeric(txbMaxdrehzahl.Text) And
            IsNumeric(txbNenndrehzahl.Text) And IsNumeric(txbPrimaer.Text) And IsNumeric(txbRadumfang.Text) Then
            y4 = 395 - CInt(txbVmax4.Text)
            y4Nenn = 395 - CInt(clsCalc.Vnenn(txbGang4.Text, txbNenndrehzahl.Text))

            xpo4 = 5 + CInt(34 * CDbl(txbNenndrehzahl.Text) / 1000)
            x4Max = 5 + CInt(34 * CDbl(txbMaxdrehzahl.Text) / 1000)

            'Wenn 4. Gang unmittelbar nach 3. Gang, dann x3Max
            If Not txbGang3.Text = "0" And IsNumeric(txbGang3.Text) Then
                xpo3 = 5 + CInt(34 * clsCalc.Schaltdrehzahl(txbGang4.Text, txbGang3.Text) / 1000)
                diagrammerstellung.DrawLine(New Pen(Color.Magenta), xpo3, y3Nenn, xpo4, y4Nenn)
            Else
                diagrammerstellung.DrawLine(New Pen(Color.Magenta), 5, 395, xpo4, y4Nenn)
            End If
            diagrammerstellung.DrawLine(New Pen(Color.Black), xpo4, y4Nenn, x4Max, y4)
        End If

        'Zeichnung 5.Gang
        If Not txbVmax5.Text = "" And Not txbVmax5.Text = "0" And IsNumeric(txbMaxdrehzahl.Text) And
            IsNumeric(txbNenndrehzahl.Text) And IsNumeric(txbPrimaer.Text) And IsNumeric(txbRadumfang.Text) Then
            y5 = 395 - CInt(txbVmax5.Text)
            y5Nenn = 395 - CInt(clsCalc.Vnenn(txbGang5.Text, txbNenndrehzahl.Text))

            xpo5 = 5 + CInt(34 * CDbl(txbNenndrehzahl.Text) / 1000)
            x5Max = 5 + CInt(34 * CDbl(txbMaxdrehzahl.Text) / 1000)

            'Wenn 5. Gang unmittelbar nach 4. Gang, dann x4Max
            If Not txbGang4.Text = "0" And IsNumeric(txbGang4.Text) Then
                xpo4 = 5 + CInt(34 * clsCalc.Schaltdrehzahl(txbGang5.Text, txbGang4.Text) / 1000)
                diagrammerstellung.DrawLine(New Pen(Color.Brown), xpo4, y4Nenn, xpo5, y5Nenn)
            Else
                diagrammerstellung.DrawLine(New Pen(Color.Brown), 5, 395, xpo5, y5Nenn)
            End If
            diagrammerstellung.DrawLine(New Pen(Color.Black), xpo5, y5Nenn, x5Max, y5)


        End If

        'Zeichnung 6.Gang
        If Not txbVmax6.Text = "" And Not txbVmax6.Text = "0" And IsNumeric(txbMaxdrehzahl.Text) And
            IsNumeric(txbNenndrehzahl.Text) And IsNumeric(txbPrimaer.Text) And IsNumeric(txbRadumfang.Text) Then
            y6 = 395 - CInt(txbVmax6.Text)
            y6Nenn = 395 - CInt(clsCalc.Vnenn(txbGang6.Text, txbNenndrehzahl.Text))

            xpo6 = 5 + CInt(34 * CDbl(txbNenndrehzahl.Text) / 1000)
            x6Max = 5 + CInt(34 * CDbl(txbMaxdrehzahl.Text) / 1000)

            'Wenn 6.Gang unmittelbar nach 5. Gang, dann x5Max
            If Not txbGang5.Text = "0" And IsNumeric(txbGang5.Text) Then
                xpo5 = 5 + CInt(34 * clsCalc.Schaltdrehzahl(txbGang6.Text, txbGang5.Text) / 1000)
                diagrammerstellung.DrawLine(New Pen(Color.HotPink), xpo5, y5Nenn, xpo6, y6Nenn)
            Else
                diagrammerstellung.DrawLine(New Pen(Color.HotPink), 5, 395, xpo6, y6Nenn)
            End If
            diagrammerstellung.DrawLine(New Pen(Color.Black), xpo6, y6Nenn, x6Max, y6)
        End If

        'Zeichnet Rechteck Maxdrehzahl
        If IsNumeric(txbMaxdrehzahl.Text) Then
            ' The band is only drawn while the button is selected. Clicking the button
            ' redraws.
            If ckbMaxDrehzahl.Selected Then
                Dim xMaxDz, xPlus As Integer
                ' An alpha of 130 out of 255 keeps the curves visible, since the bands are
                ' painted after them.
                Dim ColorMax As Color = Color.FromArgb(130, 255, 0, 0)
                Dim brushMax As New SolidBrush(ColorMax)

                xPlus = 5 + CInt(34 * CDbl(txbMaxdrehzahl.Text) / 1000)
                ' The width is chosen so the band always ends at x = 567, whatever the max
                ' rpm. For example, 10000 rpm gives a left edge of 345 and a width of 222.
                xMaxDz = 562 - CInt(34 * CDbl(txbMaxdrehzahl.Text) / 1000)
                diagrammerstellung.FillRectangle(brushMax, xPlus, 5, xMaxDz, 390)
            End If
        End If

        'Zeichnet Rechteck Nenndrehzahl
        If IsNumeric(txbNenndrehzahl.Text) Then
            If ckbNenndrehzahl.Selected Then
                Dim xNenndz, xPlus As Integer
                Dim ColorNenn As Color = Color.FromArgb(30, 0, 255, 0)
                Dim brushNenn As New SolidBrush(ColorNenn)

                xPlus = 5 + CInt(34 * CDbl(txbNenndrehzahl.Text) / 1000)
                If IsNumeric(txbMaxdrehzahl.Text) Then
                    ' The width reduces to (max x − rated x), so this band stops where the max
                    ' band starts. For example, 8000 and 10000 rpm give a left edge of 277 and
                    ' a width of 68.
                    xNenndz = 562 - CInt(34 * CDbl(txbNenndrehzahl.Text) / 1000) - (562 - CInt(34 * CDbl(txbMaxdrehzahl.Text) / 1000))
                Else
                    ' Without a max rpm, the rated band runs to the right edge at 567.
                    xNenndz = 562 - CInt(34 * CDbl(txbNenndrehzahl.Text) / 1000)
                End If

                diagrammerstellung.FillRectangle(brushNenn, xPlus, 5, xNenndz, 390)
            End If
        End If
        ' The bitmap is assigned only once it is complete, so the picture box never shows a
        ' half-drawn diagram. The bitmap it replaces is released.
        diagrammerstellung.Dispose()
        Dim altesBild As Image = pbDiagramm.Image
        pbDiagramm.Image = image
        If altesBild IsNot Nothing Then altesBild.Dispose()
    End Sub

    ' Übergabe an Diagrammzeichnung
    Private Sub txbVmax1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbVmax1.TextChanged
        Call Diagrammraster()
    End Sub

    Private Sub txbVmax2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbVmax2.TextChanged
        Call Diagrammraster()
    End Sub

    Private Sub txbVmax3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbVmax3.TextChanged
        Call Diagrammraster()
    End Sub

    Private Sub txbVmax4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbVmax4.TextChanged
        Call Diagrammraster()
    End Sub

    Private Sub txbVmax5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbVmax5.TextChanged
        Call Diagrammraster()
    End Sub

    Private Sub txbVmax6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbVmax6.TextChanged
        Call Diagrammraster()
    End Sub


    ' Öffnet Dialogfenster fürs Daten speichern
    Private Sub btnSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeichern.Click
        Dim dlgSpeichern As New SaveFileDialog()
        With dlgSpeichern
            .Title = "Daten speichern"
            .ValidateNames = True
            .AddExtension = True
            .DefaultExt = ".xml"
            .Filter = "xml-Dateien|*.xml"

            ' This pre-fills the dialog with the name currently shown.
            .FileName = txbDatei.Text

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Filename = .FileName
                ' If there is no backslash, LastIndexOf returns -1 and the whole string is
                ' kept.
                txbDatei.Text = Filename.Substring(Filename.LastIndexOf("\") + 1) ' Damit Titel in Form nur der Name der Datei steht, nicht der ganze Pfad
                clsDatareader.Filename = Filename

                ' IO Übergabe
                clsDatareader.gang1 = txbGang1.Text
                clsDatareader.gang2 = txbGang2.Text
                clsDatareader.gang3 = txbGang3.Text
                clsDatareader.gang4 = txbGang4.Text
                clsDatareader.gang5 = txbGang5.Text
                clsDatareader.gang6 = txbGang6.Text
                clsDatareader.Vmax1 = txbVmax1.Text
                clsDatareader.Vmax2 = txbVmax2.Text
                clsDatareader.Vmax3 = txbVmax3.Text
                clsDatareader.Vmax4 = txbVmax4.Text
                clsDatareader.Vmax5 = txbVmax5.Text
                clsDatareader.Vmax6 = txbVmax6.Text
                clsDatareader.Primaer = txbPrimaer.Text
                ' If either combo box has no selection, SelectedItem is Nothing and ToString
                ' throws NullReferenceException. Both need a selection before saving.
                clsDatareader.Ritzel = cboRitzel.SelectedItem.ToString
                clsDatareader.Kettenrad = cboKettenrad.SelectedItem.ToString
                clsDatareader.Sekundaer = txbSekundaer.Text
                clsDatareader.Reifenbr = txbReifenbreite.Text
                clsDatareader.Raddurchm = txbRaddurchmesser.Text
                clsDatareader.ReifenQ = txbReifenquerschnitt.Text
                clsDatareader.Radumfang = txbRadumfang.Text
                clsDatareader.Nenndrehz = txbNenndrehzahl.Text
                clsDatareader.Maxdrehz = txbMaxdrehzahl.Text
                clsDatareader.Kommentar = txbKommentar.Text
                ' Every property must be assigned before saving() is called.
                clsDatareader.saving()
            End If
            .Dispose()
        End With
    End Sub

    ' Öffnet Dialogfenster für Öffnen Button
    Private Sub btnOeffnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOeffnen.Click
        Dim dlgOeffnen As New OpenFileDialog()
        With dlgOeffnen
            .Title = "Datei öffnen"
            .ValidateNames = True
            .AddExtension = True
            .DefaultExt = ".xml"
            .Filter = "xml-Dateien|*.xml"

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Filename = .FileName
                clsDatareader.Filename = Filename
                ' loadfile() has to run before any clsDatareader property is read below.
                clsDatareader.loadfile()
                txbDatei.Text = Filename.Substring(Filename.LastIndexOf("\") + 1) ' Damit Titel in Form nur der Name der Datei steht, nicht der ganze Pfad
                txbPrimaer.Text = clsDatareader.Primaer
                ' A tooth count is mapped to a list position, so the list must start at 10 and
                ' rise by one per item. For example, 15 becomes index 5. A value outside the
                ' list makes SelectedIndex throw ArgumentOutOfRangeException.
                cboRitzel.SelectedIndex = CInt(clsDatareader.Ritzel) - 10
                ' Same mapping with an offset of 15. For example, 42 becomes index 27.
                cboKettenrad.SelectedIndex = CInt(clsDatareader.Kettenrad) - 15
                txbSekundaer.Text = clsDatareader.Sekundaer
                txbReifenbreite.Text = clsDatareader.Reifenbr
                txbRaddurchmesser.Text = clsDatareader.Raddurchm
                txbReifenquerschnitt.Text = clsDatareader.ReifenQ
                txbRadumfang.Text = clsDatareader.Radumfang
                txbNenndrehzahl.Text = clsDatareader.Nenndrehz
                txbMaxdrehzahl.Text = clsDatareader.Maxdrehz
                txbKommentar.Text = clsDatareader.Kommentar
                txbGang1.Text = clsDatareader.gang1
                txbGang2.Text = clsDatareader.gang2
                txbGang3.Text = clsDatareader.gang3
                txbGang4.Text = clsDatareader.gang4
                txbGang5.Text = clsDatareader.gang5
                txbGang6.Text = clsDatareader.gang6
                ckbRadumfang.Selected = clsDatareader.ckbRadumfang

                ' The loaded circumference text is kept as it is and not recalculated.
                Select Case ckbRadumfang.Selected
                    Case False
                        clsDatareader.ckbRadumfang = False
                        txbRadumfang.ReadOnly = True
                        txbRadumfang.BackColor = Color.LightGray
                    Case True
                        clsDatareader.ckbRadumfang = True
                        txbRadumfang.ReadOnly = False
                        txbRadumfang.BackColor = Color.White
                End Select
            End If
            .Dispose()
        End With
    End Sub

    ' Zeichnung Raster mit aktuellen Daten
    Private Sub ckbRadumfang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbRadumfang.Click

        ' When the button is not selected, the circumference box is read-only and shows
        ' clsCalc.Reifenumfang(). When selected, the user types their own value.
        ' clsDatareader.ckbRadumfang is kept matching the button in both cases.
        Select Case ckbRadumfang.Selected
            Case False
                clsDatareader.ckbRadumfang = False
                txbRadumfang.ReadOnly = True
                txbRadumfang.BackColor = Color.LightGray
                txbRadumfang.Text = clsCalc.Reifenumfang() 'Befüllung RadumfangsTB
            Case True
                clsDatareader.ckbRadumfang = True
                txbRadumfang.ReadOnly = False
                txbRadumfang.BackColor = Color.White
        End Select
    End Sub


    Private Sub ckbNenndrehzahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbNenndrehzahl.Click
        Call Diagrammraster()
    End Sub

    Private Sub ckbMaxDrehzahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbMaxDrehzahl.Click
        Call Diagrammraster()
    End Sub

    ' Einfügen Programmhilfe und Schließ-Funktion von Form
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' The help file must sit in the program's startup folder. The path is rebuilt on every
        ' click.
        HelpProvider.HelpNamespace = Application.StartupPath & "\BikeDesignerHelp.chm" ' Aufrufen des HelpProviders
        Help.ShowHelp(Me, HelpProvider.HelpNamespace)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
        Me.Close()
        Exit Sub
    End Sub
End Class
