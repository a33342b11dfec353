' Prints a one-page gear chart showing a speed-versus-engine-speed image, gear and overall ratios,
' per-gear top speeds and vehicle details. The caller first fills the properties with preformatted
' text and an image, then calls PrintGangdiagramm. That method registers printpage as the
' PrintPage handler and shows a printer dialog, then a preview; both the preview and pd.Print draw
' the page by raising PrintPage. So printpage must produce the same page every time from the
' stored fields alone. No value is parsed or converted; each string is printed exactly as it was
' assigned.
Imports System.Drawing.Printing

Public Class clsPrint

  ''' <summary>
  ''' Backing fields for the properties below, read directly by printpage. Any field never assigned
  ''' is Nothing, and concatenating Nothing in VB prints just the label or unit text around it.
  ''' </summary>
  Dim g1 As String
  Dim g2 As String
  Dim g3 As String
  Dim g4 As String
  Dim g5 As String
  Dim g6 As String
  Dim v1 As String
  Dim v2 As String
  Dim v3 As String
  Dim v4 As String
  Dim v5 As String
  Dim v6 As String
  Dim gu1 As String
  Dim gu2 As String
  Dim gu3 As String
  Dim gu4 As String
  Dim gu5 As String
  Dim gu6 As String
  Dim prim As String
  Dim Ritz As String
  Dim Kettrad As String
  Dim Sekund As String
  Dim Rbr As String
  Dim Radd As String
  Dim ReifQ As String
  Dim Radumf As String
  Dim Nenndz As String
  Dim Maxdz As String
  Dim Komment As String
  Dim filenm As String
  ''' <summary>
  ''' Chart image drawn at a fixed position. It must be set before printing, because DrawImage
  ''' throws on a null image.
  ''' </summary>
  Dim graph As Image

  Sub PrintGangdiagramm()
    Dim pd As New PrintDocument
    Dim pdog As New PrintDialog
    Dim ppd As PrintPreviewDialog
    ' printpage never sets e.HasMorePages, so each print or preview run produces exactly one page.
    AddHandler pd.PrintPage, AddressOf printpage
    With pd
      .DocumentName = "Bikedesigner - Gangdiagramm"
    End With
    With pdog
      ' Assigning pd's own PrinterSettings object means the printer the user picks in the dialog
      ' is stored directly on pd, without copying anything back.
      .PrinterSettings = pd.PrinterSettings
      .AllowPrintToFile = False
      .AllowSelection = False
      .AllowSomePages = False
      ' If the user cancels the printer dialog, both the preview and printing are skipped, and
      ' only the disposals below run.
      If .ShowDialog = DialogResult.OK Then
        ppd = New PrintPreviewDialog
        With ppd
          .Document = pd
          .Width = 700
          .Height = 700
          ' The preview draws its page through the same handler; pd.Print sends a second rendering
          ' to the printer only when the preview's ShowDialog returns OK.
          If .ShowDialog = DialogResult.OK Then pd.Print()
          .Dispose()
        End With
      End If
      .Dispose()
    End With
    ' pd is disposed last, after both dialogs that referenced it have been disposed.
    pd.Dispose()
  End Sub

  ''' <summary>
  ''' Draws the whole page at fixed coordinates and ignores the actual page bounds. Top to bottom it
  ''' draws the title and timestamp, axis labels around the chart image, the three gear tables, a
  ''' two-column detail block, the comment and a footer.
  ''' </summary>
  Private Sub printpage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs)
    Dim l As Single
    Dim y As Single
    e.Graphics.DrawString("Gangdiagramm ", New Font("Arial", 16, FontStyle.Underline), Brushes.Black, 300, 25)
    ' DateTime.Now is converted implicitly to text in the current culture's format, so each
    ' rendering, preview or print, shows its own time.
    e.Graphics.DrawString(DateTime.Now, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 610, 80)
    e.Graphics.DrawString("Km/h", New Font("Arial", 11, FontStyle.Bold), Brushes.Black, 70, 113)
    e.Graphics.DrawString("U/min x 1000", New Font("Arial", 11, FontStyle.Bold), Brushes.Black, 642, 550)
    y = 115
    ' Y-axis labels run top-down from 380 to 20 in steps of 20, which makes 19 labels. They start
    ' at y = 115 and drop by 21 each time, so the last one, "20", sits at 115 + 18 × 21 = 493.
    For l = 380 To 20 Step -20
      e.Graphics.DrawString(l, New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 115, y)
      y += 21
    Next l
    y = 180
    ' X-axis labels 1 to 16 sit below the chart at y = 530. They start at x = 180 and move right
    ' by 35 each time, so "16" lands at 180 + 15 × 35 = 705.
    For l = 1 To 16
      e.Graphics.DrawString(l, New Font("Arial", 10, FontStyle.Bold), Brushes.Black, y, 530)
      y += 35
    Next l
    ' The image is drawn at its own size with its top-left corner at (145, 110). The axis labels
    ' above only line up if the image was drawn to match that grid.
    e.Graphics.DrawImage(Me.graphic, 145, 110)
    ' There are three columns, at x = 70, 230 and 450. Each has six gear rows 20 units apart,
    ' running from yTabelle + 35 to yTabelle + 135 = 725, which ends before the next block at 770.
    Dim yTabelle As Single = 590
    e.Graphics.DrawString("Übersetzung:", New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 70, yTabelle)
    e.Graphics.DrawString("1.Gang:  " & g1, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 70, yTabelle + 35)
    e.Graphics.DrawString("2.Gang:  " & g2, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 70, yTabelle + 55)
    e.Graphics.DrawString("3.Gang:  " & g3, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 70, yTabelle + 75)
    e.Graphics.DrawString("4.Gang:  " & g4, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 70, yTabelle + 95)
    e.Graphics.DrawString("5.Gang:  " & g5, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 70, yTabelle + 115)
    e.Graphics.DrawString("6.Gang:  " & g6, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 70, yTabelle + 135)

    e.Graphics.DrawString("Gesamtübersetzung:", New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 230, yTabelle)
    e.Graphics.DrawString("1.Gang:  " & gu1, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 230, yTabelle + 35)
    e.Graphics.DrawString("2.Gang:  " & gu2, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 230, yTabelle + 55)
    e.Graphics.DrawString("3.Gang:  " & gu3, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 230, yTabelle + 75)
    e.Graphics.DrawString("4.Gang:  " & gu4, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 230, yTabelle + 95)
    e.Graphics.DrawString("5.Gang:  " & gu5, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 230, yTabelle + 115)
    e.Graphics.DrawString("6.Gang:  " & gu6, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 230, yTabelle + 135)

    e.Graphics.DrawString("Höchstgeschwindigkeit:", New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 450, yTabelle)
    ' This small note sits at yTabelle + 17, between the heading and the first row at + 35. It
    ' reuses Maxdz, which is printed again in the detail block.
    e.Graphics.DrawString("(Bei Maximaldrehzahl : " & Maxdz & " U/min)", New Font("Arial", 8, FontStyle.Regular), Brushes.Black, 455, yTabelle + 17)
    e.Graphics.DrawString("1.Gang Vmax:  " & v1 & " Km/h", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 450, yTabelle + 35)
    e.Graphics.DrawString("2.Gang Vmax:  " & v2 & " Km/h", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 450, yTabelle + 55)
    e.Graphics.DrawString("3.Gang Vmax:  " & v3 & " Km/h", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 450, yTabelle + 75)
    e.Graphics.DrawString("4.Gang Vmax:  " & v4 & " Km/h", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 450, yTabelle + 95)
    e.Graphics.DrawString("5.Gang Vmax:  " & v5 & " Km/h", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 450, yTabelle + 115)
    e.Graphics.DrawString("6.Gang Vmax:  " & v6 & " Km/h", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 450, yTabelle + 135)

    ' The detail block uses two label/value pairs of columns: labels at x = 70 and 320, values at
    ' x = 230 and 450. There are five rows 20 apart, from 770 to 850, which leaves space before
    ' the comment heading at 880.
    Dim yDetails As Single = 770

    e.Graphics.DrawString("Primärübersetzung:", New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 70, yDetails)
    e.Graphics.DrawString(prim, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 230, yDetails)
    e.Graphics.DrawString("Ritzel :", New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 70, yDetails + 20)
    e.Graphics.DrawString(Ritz & " Zähne", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 230, yDetails + 20)
    e.Graphics.DrawString("Kettenrad :", New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 70, yDetails + 40)
    e.Graphics.DrawString(Kettrad & " Zähne", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 230, yDetails + 40)
    e.Graphics.DrawString("Sekundärübersetzung :", New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 70, yDetails + 60)
    e.Graphics.DrawString(Sekund, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 230, yDetails + 60)
    e.Graphics.DrawString("Felgendurchmesser :", New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 70, yDetails + 80)
    e.Graphics.DrawString(Radd & " Zoll", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 230, yDetails + 80)
    e.Graphics.DrawString("Reifenbreite :", New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 320, yDetails)
    e.Graphics.DrawString(Rbr & " mm", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 450, yDetails)
    e.Graphics.DrawString("Reifenquerschnitt :", New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 320, yDetails + 20)
    e.Graphics.DrawString(ReifQ & " %", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 450, yDetails + 20)
    e.Graphics.DrawString("Radumfang :", New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 320, yDetails + 40)
    e.Graphics.DrawString(Radumf & " mm", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 450, yDetails + 40)
    e.Graphics.DrawString("Nenndrehzahl :", New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 320, yDetails + 60)
    e.Graphics.DrawString(Nenndz & " U/min", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 450, yDetails + 60)
    e.Graphics.DrawString("Höchstdrehzahl :", New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 320, yDetails + 80)
    e.Graphics.DrawString(Maxdz & " U/min", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 450, yDetails + 80)

    e.Graphics.DrawString("Kommentar :", New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 70, 880)
    ' The comment is drawn from a single point with no layout rectangle. Long text is not wrapped
    ' and can run past the right edge, although line breaks inside the string do start new lines.
    e.Graphics.DrawString(Komment, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 70, 900)

    e.Graphics.DrawString("Designed by www.SolveDor.de", New Font("Arial", 7, FontStyle.Regular), Brushes.Black, 70, 1100)
    ' The file line at y = 1090 sits 10 units above the credit line at 1100, both in 7-point type.
    e.Graphics.DrawString("Datei: " & filenm, New Font("Arial", 7, FontStyle.Regular), Brushes.Black, 70, 1090)
  End Sub

  ''' <summary>
  ''' Like every property in this class, this only stores or returns the text. Nothing is validated,
  ''' and the value takes effect the next time the page is rendered.
  ''' </summary>
  Property Filename() As String
    Get
      Return filenm
    End Get
    Set(ByVal value As String)
      filenm = value
    End Set
  End Property
  ''' <summary>
  ''' gesuebersetzung1 to gesuebersetzung6 fill the middle column ("Gesamtübersetzung") of the gear
  ''' table, one row per gear.
  ''' </summary>
  Property gesuebersetzung1() As String
    Get
      Return gu1
    End Get
    Set(ByVal value As String)
      gu1 = value
    End Set
  End Property
  Property gesuebersetzung2() As String
    Get
      Return gu2
    End Get
    Set(ByVal value As String)
      gu2 = value
    End Set
  End Property
  Property gesuebersetzung3() As String
    Get
      Return gu3
    End Get
    Set(ByVal value As String)
      gu3 = value
    End Set
  End Property
  Property gesuebersetzung4() As String
    Get
      Return gu4
    End Get
    Set(ByVal value As String)
      gu4 = value
    End Set
  End Property
  Property gesuebersetzung5() As String
    Get
      Return gu5
    End Get
    Set(ByVal value As String)
      gu5 = value
    End Set
  End Property
  Property gesuebersetzung6() As String
    Get
      Return gu6
    End Get
    Set(ByVal value As String)
      gu6 = value
    End Set
  End Property
  ''' <summary>
  ''' printpage reads this image on every rendering, so it must stay valid until PrintGangdiagramm
  ''' has returned.
  ''' </summary>
  Property graphic() As Image
    Get
      Return graph
    End Get
    Set(ByVal value As Image)
      graph = value
    End Set
  End Property
  ''' <summary>
  ''' gang1 to gang6 fill the left column ("Übersetzung"), after the label "n.Gang:".
  ''' </summary>
  Property gang1() As String
    Get
      Return g1
    End Get
    Set(ByVal value As String)
      g1 = value
    End Set
  End Property
  Property gang2() As String
    Get
      Return g2
    End Get
    Set(ByVal value As String)
      g2 = value
    End Set
  End Property
  Property gang3() As String
    Get
      Return g3
    End Get
    Set(ByVal value As String)
      g3 = value
    End Set
  End Property
  Property gang4() As String
    Get
      Return g4
    End Get
    Set(ByVal value As String)
      g4 = value
    End Set
  End Property
  Property gang5() As String
    Get
      Return g5
    End Get
    Set(ByVal value As String)
      g5 = value
    End Set
  End Property
  Property gang6() As String
    Get
      Return g6
    End Get
    Set(ByVal value As String)
      g6 = value
    End Set
  End Property
  ''' <summary>
  ''' Vmax1 to Vmax6 fill the right column. The code appends " Km/h", so the assigned text should
  ''' contain only the number.
  ''' </summary>
  Property Vmax1() As String
    Get
      Return v1
    End Get
    Set(ByVal value As String)
      v1 = value
    End Set
  End Property
  Property Vmax2() As String
    Get
      Return v2
    End Get
    Set(ByVal value As String)
      v2 = value
    End Set
  End Property
  Property Vmax3() As String
    Get
      Return v3
    End Get
    Set(ByVal value As String)
      v3 = value
    End Set
  End Property
  Property Vmax4() As String
    Get
      Return v4
    End Get
    Set(ByVal value As String)
      v4 = value
    End Set
  End Property
  Property Vmax5() As String
    Get
      Return v5
    End Get
    Set(ByVal value As String)
      v5 = value
    End Set
  End Property
  Property Vmax6() As String
    Get
      Return v6
    End Get
    Set(ByVal value As String)
      v6 = value
    End Set
  End Property
  ''' <summary>
  ''' Printed without a unit, next to "Primärübersetzung:" at the top of the detail block.
  ''' </summary>
  Property Primaer() As String
    Get
      Return prim
    End Get
    Set(ByVal value As String)
      prim = value
    End Set
  End Property
  ''' <summary>
  ''' " Zähne" is appended when printed; the same holds for Kettenrad.
  ''' </summary>
  Property Ritzel() As String
    Get
      Return Ritz
    End Get
    Set(ByVal value As String)
      Ritz = value
    End Set
  End Property
  Property Kettenrad() As String
    Get
      Return Kettrad
    End Get
    Set(ByVal value As String)
      Kettrad = value
    End Set
  End Property
  ''' <summary>
  ''' Like Primaer, printed with no unit appended.
  ''' </summary>
  Property Sekundaer() As String
    Get
      Return Sekund
    End Get
    Set(ByVal value As String)
      Sekund = value
    End Set
  End Property
  ''' <summary>
  ''' Printed with " mm" appended; Radumfang gets the same suffix.
  ''' </summary>
  Property Reifenbr() As String
    Get
      Return Rbr
    End Get
    Set(ByVal value As String)
      Rbr = value
    End Set
  End Property
  ''' <summary>
  ''' Printed with " Zoll" appended.
  ''' </summary>
  Property Raddurchm() As String
    Get
      Return Radd
    End Get
    Set(ByVal value As String)
      Radd = value
    End Set
  End Property
  ''' <summary>
  ''' Printed with " %" appended.
  ''' </summary>
  Property ReifenQ() As String
    Get
      Return ReifQ
    End Get
    Set(ByVal value As String)
      ReifQ = value
    End Set
  End Property
  Property Radumfang() As String
    Get
      Return Radumf
    End Get
    Set(ByVal value As String)
      Radumf = value
    End Set
  End Property
  ''' <summary>
  ''' Printed with " U/min" appended.
  ''' </summary>
  Property Nenndrehz() As String
    Get
      Return Nenndz
    End Get
    Set(ByVal value As String)
      Nenndz = value
    End Set
  End Property
  ''' <summary>
  ''' Used in two places: in the note under the top-speed heading and in the detail block, each time
  ''' followed by " U/min".
  ''' </summary>
  Property Maxdrehz() As String
    Get
      Return Maxdz
    End Get
    Set(ByVal value As String)
      Maxdz = value
    End Set
  End Property
  ''' <summary>
  ''' Printed under "Kommentar :" at y = 900, as described at the drawing call.
  ''' </summary>
  Property Kommentar() As String
    Get
      Return Komment
    End Get
    Set(ByVal value As String)
      Komment = value
    End Set
  End Property

End Class
