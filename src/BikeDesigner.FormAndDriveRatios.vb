' Runs the drive-ratio form: at load it fills the sprocket and slip lists and limits typing in the
' numeric boxes, and when the primary ratio or a sprocket selection changes it recomputes each
' gear's overall ratio and top speed. The handlers pass their inputs to clsCalc as text (Prim,
' Ritz, Kettenr, Sekund) and then ask it for Sekundaeruebersetzung, Gesamtuebersetzung or Vmax, so
' each of those values is stored before the matching calculation runs. The secondary ratio is
' produced only once both combo boxes have a selection, and every gear calculation waits for it to
' appear in txbSekundaer. Printing copies the displayed texts and the diagram image into a
' clsPrint object and lets that object print them. Dragging the button band or the logo panel
' moves the window.
Partial Public Class BikeDesigner
    Inherits System.Windows.Forms.Form

#Region "Form"

    Private Sub HoverButtonBand1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HoverButtonBand1.MouseDown
        ReleaseCapture()
        ' WM_NCLBUTTONDOWN with wParam HTCAPTION makes Windows treat the press as a press
        ' on the title bar, so dragging this control moves the whole form. ReleaseCapture must
        ' come first, or the control keeps the mouse capture and the move does not start.
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    ''' <summary>
    ''' The logo panel uses the same title-bar message as the button band, so the window can be
    ''' dragged by either one.
    ''' </summary>
    Private Sub pnlLogo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlLogo.MouseDown
        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    Private Sub btnMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

#End Region

    Private Sub BikeDesigner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An Int16 loop variable makes every combo item a boxed Int16, so the handlers read a
        ' selection back as plain text through SelectedItem.ToString, for example "15".
        Dim i As Int16
        ' Chain-ring sizes run from 15 to 50, which gives 36 items, so index 0 is 15.
        For i = 15 To 50
            cboKettenrad.Items.Add(i)
        Next i

        ' Sprocket sizes run from 10 to 25, so index 0 is 10.
        For i = 10 To 25
            cboRitzel.Items.Add(i)
        Next i

        ' Slip choices are stored as text, from "1%" to "15%", and none is selected here.
        For i = 1 To 15
            cboSchlupf.Items.Add(CStr(i) & "%")
        Next i

        ' All numeric input boxes share OnlyNumeric, but it filters only typed keys, so pasted
        ' text can still reach the calculations; the IsNumeric tests there handle that case.
        AddHandler txbPrimaer.KeyPress, AddressOf OnlyNumeric
        AddHandler txbGang1.KeyPress, AddressOf OnlyNumeric
        AddHandler txbGang2.KeyPress, AddressOf OnlyNumeric
        AddHandler txbGang3.KeyPress, AddressOf OnlyNumeric
        AddHandler txbGang4.KeyPress, AddressOf OnlyNumeric
        AddHandler txbGang5.KeyPress, AddressOf OnlyNumeric
        AddHandler txbGang6.KeyPress, AddressOf OnlyNumeric
        AddHandler txbRaddurchmesser.KeyPress, AddressOf OnlyNumeric
        AddHandler txbReifenbreite.KeyPress, AddressOf OnlyNumeric
        AddHandler txbReifenquerschnitt.KeyPress, AddressOf OnlyNumeric
        AddHandler txbRadumfang.KeyPress, AddressOf OnlyNumeric
        AddHandler txbNenndrehzahl.KeyPress, AddressOf OnlyNumeric
        AddHandler txbMaxdrehzahl.KeyPress, AddressOf OnlyNumeric

        ' The order matters: setting the sprocket first fires its handler while no chain ring is
        ' selected yet, so it stores only Ritz; setting the chain ring next finds the sprocket
        ' selected and computes the secondary ratio from 10 and 15 once.
        cboRitzel.SelectedIndex = 0
        cboKettenrad.SelectedIndex = 0
        ' Diagrammraster runs only after both selection handlers have fired.
        Diagrammraster()

    End Sub

    Private Sub btnDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrucken.Click

        ' Nothing is recalculated or parsed for printing; every value is taken from the form as
        ' the text it shows, so empty result boxes print as empty.
        Dim printdata As New clsPrint

        printdata.gang1 = txbGang1.Text
        printdata.gang2 = txbGang2.Text
        printdata.gang3 = txbGang3.Text
        printdata.gang4 = txbGang4.Text
        printdata.gang5 = txbGang5.Text
        printdata.gang6 = txbGang6.Text

        printdata.gesuebersetzung1 = txbGesueb1.Text
        printdata.gesuebersetzung2 = txbGesueb2.Text
        printdata.gesuebersetzung3 = txbGesueb3.Text
        printdata.gesuebersetzung4 = txbGesueb4.Text
        printdata.gesuebersetzung5 = txbGesueb5.Text
        printdata.gesuebersetzung6 = txbGesueb6.Text

        printdata.Vmax1 = txbVmax1.Text
        printdata.Vmax2 = txbVmax2.Text
        printdata.Vmax3 = txbVmax3.Text
        printdata.Vmax4 = txbVmax4.Text
        printdata.Vmax5 = txbVmax5.Text
        printdata.Vmax6 = txbVmax6.Text

        printdata.Primaer = txbPrimaer.Text
        ' Reading SelectedItem.ToString depends on both combo boxes having a selection, which Load
        ' sets before the user can click.
        printdata.Ritzel = cboRitzel.SelectedItem.ToString
        printdata.Kettenrad = cboKettenrad.SelectedItem.ToString
        printdata.Sekundaer = txbSekundaer.Text
        printdata.Reifenbr = txbReifenbreite.Text
        printdata.Raddurchm = txbRaddurchmesser.Text
        printdata.ReifenQ = txbReifenquerschnitt.Text
        printdata.Radumfang = txbRadumfang.Text
        printdata.Nenndrehz = txbNenndrehzahl.Text
        printdata.Maxdrehz = txbMaxdrehzahl.Text
        printdata.Kommentar = txbKommentar.Text
        printdata.graphic = pbDiagramm.Image

        ' Filename is a form member that is passed on unchanged.
        printdata.Filename = Filename

        ' Printing is called only after every field of printdata has been filled.
        printdata.PrintGangdiagramm()

    End Sub

    ''' <summary>
    ''' This filters one keystroke at a time, setting e.Handled to True to discard a key, and it
    ''' never changes the text itself.
    ''' </summary>
    Private Sub OnlyNumeric(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'This sub will allow either numbers or comma as valid entry for the relevant textbox control
        'Cast KeyChar to Integer
        Dim iAsc As Integer = Asc(e.KeyChar)
        'Allow Numbers 0-9, Backspace, space and comma
        If iAsc < 48 OrElse iAsc > 57 Then
            ' Codes 8, 32 and 44 are backspace, space and comma, and they fall through unhandled,
            ' so those keys are accepted.
            Select Case iAsc
                Case 8, 32, 44
                Case Else
                    e.Handled = True
            End Select
        End If
        ' The cast assumes the handler is attached only to TextBox controls, which holds for every
        ' box wired up in Load.
        Dim tb As TextBox
        tb = CType(sender, TextBox)
        ' A second comma is refused: with "12,5" in the box, IndexOf(",") returns 2, so typing ","
        ' is discarded. The whole text is checked, including a selected part that the key would
        ' replace.
        If tb.Text.IndexOf(",") <> -1 AndAlso e.KeyChar() = "," Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The primary box feeds all six gears, so one edit recomputes or clears every overall ratio
    ''' and top speed.
    ''' </summary>
    Private Sub txbPrimaer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txbPrimaer.TextChanged
        ' Prim is stored even when the text is empty or not numeric; the gear checks below then
        ' keep that text out of the calculation.
        clsCalc.Prim = txbPrimaer.Text
        ' Each gear is handled on its own, so an empty gear box clears only that gear's
        ' overall ratio and top speed.
        If IsNumeric(txbGang1.Text) AndAlso txbGang1.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
            ' IsNumeric keeps text that CDbl cannot parse, such as a lone comma or a space,
            ' out of the calculation. A gear of "0" counts as no gear, as in its own handler.
            txbGesueb1.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang1.Text))
            ' Example: with gear "2,5", a numeric primary ratio and a filled secondary box,
            ' txbGesueb1 is computed; if txbRadumfang is empty, only txbVmax1 is cleared.
            If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax1.Text = CStr(clsCalc.Vmax(CDbl(txbGang1.Text)))
            Else
                txbVmax1.Text = ""
            End If
        Else
            txbGesueb1.Text = ""
            txbVmax1.Text = ""
        End If
        If IsNumeric(txbGang2.Text) AndAlso txbGang2.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
            txbGesueb2.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang2.Text))
            If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax2.Text = CStr(clsCalc.Vmax(CDbl(txbGang2.Text)))
            Else
                txbVmax2.Text = ""
            End If
        Else
            txbGesueb2.Text = ""
            txbVmax2.Text = ""
        End If
        If IsNumeric(txbGang3.Text) AndAlso txbGang3.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
            txbGesueb3.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang3.Text))
            If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax3.Text = CStr(clsCalc.Vmax(CDbl(txbGang3.Text)))
            Else
                txbVmax3.Text = ""
            End If
        Else
            txbGesueb3.Text = ""
            txbVmax3.Text = ""
        End If
        If IsNumeric(txbGang4.Text) AndAlso txbGang4.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
            txbGesueb4.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang4.Text))
            If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax4.Text = CStr(clsCalc.Vmax(CDbl(txbGang4.Text)))
            Else
                txbVmax4.Text = ""
            End If
        Else
            txbGesueb4.Text = ""
            txbVmax4.Text = ""
        End If
        If IsNumeric(txbGang5.Text) AndAlso txbGang5.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
            txbGesueb5.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang5.Text))
            If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax5.Text = CStr(clsCalc.Vmax(CDbl(txbGang5.Text)))
            Else
                txbVmax5.Text = ""
            End If
        Else
            txbGesueb5.Text = ""
            txbVmax5.Text = ""
        End If
        If IsNumeric(txbGang6.Text) AndAlso txbGang6.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
            txbGesueb6.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang6.Text))
            If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax6.Text = CStr(clsCalc.Vmax(CDbl(txbGang6.Text)))
            Else
                txbVmax6.Text = ""
            End If
        Else
            txbGesueb6.Text = ""
            txbVmax6.Text = ""
        End If
    End Sub

#Region "Sekundärübersetzung"

    ''' <summary>
    ''' Mirrors cboRitzel_SelectedIndexChanged with the roles of the two combo boxes swapped, so the
    ''' two gear blocks match only as long as both are edited together.
    ''' </summary>
    Private Sub cboKettenrad_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKettenrad.SelectedIndexChanged
        clsCalc.Kettenr = cboKettenrad.SelectedItem.ToString
        ' With no sprocket selected, only Kettenr is stored, and the secondary box and the gear
        ' results keep their current text.
        If cboRitzel.SelectedIndex <> -1 Then
            txbSekundaer.Text = clsCalc.Sekundaeruebersetzung
            ' Sekund is read back from the text box after it has been filled, so clsCalc holds the
            ' displayed secondary ratio before any gear calculation below uses it.
            clsCalc.Sekund = txbSekundaer.Text
            If IsNumeric(txbGang1.Text) AndAlso txbGang1.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb1.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang1.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax1.Text = CStr(clsCalc.Vmax(CDbl(txbGang1.Text)))
                Else
                    txbVmax1.Text = ""
                End If
            Else
                ' A failed check here clears only the overall ratio, and the top-speed box keeps
                ' its last value, whereas the primary handler clears both.
                txbGesueb1.Text = ""
            End If
            If IsNumeric(txbGang2.Text) AndAlso txbGang2.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb2.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang2.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax2.Text = CStr(clsCalc.Vmax(CDbl(txbGang2.Text)))
                Else
                    txbVmax2.Text = ""
                End If
            Else
                txbGesueb2.Text = ""
            End If
            If IsNumeric(txbGang3.Text) AndAlso txbGang3.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb3.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang3.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax3.Text = CStr(clsCalc.Vmax(CDbl(txbGang3.Text)))
                Else
                    txbVmax3.Text = ""
                End If
            Else
                txbGesueb3.Text = ""
            End If
            If IsNumeric(txbGang4.Text) AndAlso txbGang4.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb4.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang4.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax4.Text = CStr(clsCalc.Vmax(CDbl(txbGang4.Text)))
                Else
                    txbVmax4.Text = ""
                End If
            Else
                txbGesueb4.Text = ""
            End If
            If IsNumeric(txbGang5.Text) AndAlso txbGang5.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb5.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang5.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax5.Text = CStr(clsCalc.Vmax(CDbl(txbGang5.Text)))
                Else
                    txbVmax5.Text = ""
                End If
            Else
                txbGesueb5.Text = ""
            End If
            If IsNumeric(txbGang6.Text) AndAlso txbGang6.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb6.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang6.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax6.Text = CStr(clsCalc.Vmax(CDbl(txbGang6.Text)))
                Else
                    txbVmax6.Text = ""
                End If
            Else
                txbGesueb6.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the chain-ring handler, except that the sprocket size goes into Ritz and the
    ''' chain-ring selection is the one checked.
    ''' </summary>
    Private Sub cboRitzel_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRitzel.SelectedIndexChanged
        clsCalc.Ritz = cboRitzel.SelectedItem.ToString
        ' During Load this index is still -1 when the sprocket is set first, so at that point only
        ' Ritz is stored.
        If cboKettenrad.SelectedIndex <> -1 Then
            txbSekundaer.Text = clsCalc.Sekundaeruebersetzung
            clsCalc.Sekund = txbSekundaer.Text
            If IsNumeric(txbGang1.Text) AndAlso txbGang1.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb1.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang1.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax1.Text = CStr(clsCalc.Vmax(CDbl(txbGang1.Text)))
                Else
                    txbVmax1.Text = ""
                End If
            Else
                txbGesueb1.Text = ""
            End If
            If IsNumeric(txbGang2.Text) AndAlso txbGang2.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb2.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang2.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax2.Text = CStr(clsCalc.Vmax(CDbl(txbGang2.Text)))
                Else
                    txbVmax2.Text = ""
                End If
            Else
                txbGesueb2.Text = ""
            End If
            If IsNumeric(txbGang3.Text) AndAlso txbGang3.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb3.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang3.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax3.Text = CStr(clsCalc.Vmax(CDbl(txbGang3.Text)))
                Else
                    txbVmax3.Text = ""
                End If
            Else
                txbGesueb3.Text = ""
            End If
            If IsNumeric(txbGang4.Text) AndAlso txbGang4.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb4.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang4.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax4.Text = CStr(clsCalc.Vmax(CDbl(txbGang4.Text)))
                Else
                    txbVmax4.Text = ""
                End If
            Else
                txbGesueb4.Text = ""
            End If
            If IsNumeric(txbGang5.Text) AndAlso txbGang5.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb5.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang5.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax5.Text = CStr(clsCalc.Vmax(CDbl(txbGang5.Text)))
                Else
                    txbVmax5.Text = ""
                End If
            Else
                txbGesueb5.Text = ""
            End If
            If IsNumeric(txbGang6.Text) AndAlso txbGang6.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso txbSekundaer.Text <> "" Then
                txbGesueb6.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang6.Text))
                If IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
                    txbVmax6.Text = CStr(clsCalc.Vmax(CDbl(txbGang6.Text)))
                Else
                    txbVmax6.Text = ""
                End If
            Else
                txbGesueb6.Text = ""
            End If
        End If
    End Sub

#End Region

End Class
