' Keeps the gear-ratio and speed fields of a Windows form in step with each other. Settings shared
' by all gears (wheel circumference, maximum and rated engine speed) are written into clsCalc
' first, because its calculation methods receive only a single gear ratio. Each of the six gears
' passes the same checks: a numeric, non-zero gear ratio, a numeric primary ratio and a non-blank
' secondary ratio, plus a numeric circumference and maximum speed before a speed is filled in. The
' buttons switch between the steering-geometry and transmission panels, and Diagrammraster is
' called after the transmission panel is shown or an engine speed changes.
Partial Public Class BikeDesigner
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Vmax is passed only the gear ratio, so the new circumference is stored in clsCalc before any
    ''' speed is worked out again. A field that is now blank leaves the speeds shown earlier in
    ''' place; only the gear and primary-ratio handlers clear them.
    ''' </summary>
    Private Sub txbRadumfang_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txbRadumfang.TextChanged
        ' Stored before the guards below so that every Vmax call in this handler already sees the
        ' new circumference; the guards then decide, gear by gear, whether a speed is recomputed.
        clsCalc.Radumf = txbRadumfang.Text


        ' AndAlso stops at the first false condition. Only the speed box is rewritten here and the
        ' total-ratio box for the gear is left as it is. Example: if the gear 1 text is 0, this
        ' block is skipped and txbVmax1 keeps whatever it showed before.
        If IsNumeric(txbGang1.Text) AndAlso txbGang1.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax1.Text = clsCalc.Vmax(CDbl(txbGang1.Text))
        End If
        If IsNumeric(txbGang2.Text) AndAlso txbGang2.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax2.Text = clsCalc.Vmax(CDbl(txbGang2.Text))
        End If
        If IsNumeric(txbGang3.Text) AndAlso txbGang3.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax3.Text = clsCalc.Vmax(CDbl(txbGang3.Text))
        End If
        If IsNumeric(txbGang4.Text) AndAlso txbGang4.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax4.Text = clsCalc.Vmax(CDbl(txbGang4.Text))
        End If
        If IsNumeric(txbGang5.Text) AndAlso txbGang5.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax5.Text = clsCalc.Vmax(CDbl(txbGang5.Text))
        End If
        ' This is the same test as for gear 1, applied to gear 6. The six blocks are independent,
        ' so a gear whose text fails the test leaves only its own speed unchanged.
        If IsNumeric(txbGang6.Text) AndAlso txbGang6.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax6.Text = clsCalc.Vmax(CDbl(txbGang6.Text))
        End If
    End Sub

    ''' <summary>
    ''' Each of the four view buttons sets at most one panel visible, so the steering-geometry and
    ''' transmission panels are never both shown after a click.
    ''' </summary>
    Private Sub btnLenkgeometrie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLenkgeometrie.Click
        gplLenkgeometrie.Visible = True
        gpltransmission.Visible = False
    End Sub

    ''' <summary>
    ''' Hides both panels, as btnMotor does below, and makes no other panel visible.
    ''' </summary>
    Private Sub btnGverteilung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGverteilung.Click
        gpltransmission.Visible = False
        gplLenkgeometrie.Visible = False
    End Sub

    Private Sub btnMotor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor.Click
        gpltransmission.Visible = False
        gplLenkgeometrie.Visible = False
    End Sub

    Private Sub btnUebersetzung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUebersetzung.Click
        gplLenkgeometrie.Visible = False
        ' The transmission panel is made visible before Diagrammraster is called.
        gpltransmission.Visible = True
        Diagrammraster()
    End Sub

    ''' <summary>
    ''' If the gear text is not numeric or is exactly 0, or the primary ratio is not numeric, or the
    ''' secondary ratio is blank, both the total-ratio box and the speed box for gear 1 are cleared.
    ''' </summary>
    Private Sub txbGang1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbGang1.TextChanged
        ' The zero test compares strings, so only the exact text 0 is turned away. These
        ' conditions are joined with And, so all of them are evaluated, but each is a plain
        ' Boolean test.
        If IsNumeric(txbGang1.Text) And txbGang1.Text <> "0" And IsNumeric(txbPrimaer.Text) And txbSekundaer.Text <> "" Then
            txbGesueb1.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang1.Text))
            ' The total ratio can be shown without the speed. For example, a gear text of 2.5 with
            ' the primary and secondary ratios filled in but the circumference blank puts a value
            ' in txbGesueb1 and leaves txbVmax1 empty.
            If IsNumeric(txbRadumfang.Text) And IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax1.Text = clsCalc.Vmax(CDbl(txbGang1.Text))
            Else
                txbVmax1.Text = ""
            End If
        Else
            txbGesueb1.Text = ""
            txbVmax1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Gears 2 to 6 repeat the logic for gear 1, each using its own gear, total-ratio and speed
    ''' boxes.
    ''' </summary>
    Private Sub txbGang2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbGang2.TextChanged
        If IsNumeric(txbGang2.Text) And txbGang2.Text <> "0" And IsNumeric(txbPrimaer.Text) And txbSekundaer.Text <> "" Then
            txbGesueb2.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang2.Text))
            If IsNumeric(txbRadumfang.Text) And IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax2.Text = clsCalc.Vmax(CDbl(txbGang2.Text))
            Else
                txbVmax2.Text = ""
            End If
        Else
            txbGesueb2.Text = ""
            txbVmax2.Text = ""

        End If
    End Sub

    Private Sub txbGang3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbGang3.TextChanged
        If IsNumeric(txbGang3.Text) And txbGang3.Text <> "0" And IsNumeric(txbPrimaer.Text) And txbSekundaer.Text <> "" Then
            txbGesueb3.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang3.Text))
            If IsNumeric(txbRadumfang.Text) And IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax3.Text = clsCalc.Vmax(CDbl(txbGang3.Text))
            Else
                txbVmax3.Text = ""
            End If
        Else
            txbGesueb3.Text = ""
            txbVmax3.Text = ""
        End If
    End Sub

    Private Sub txbGang4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbGang4.TextChanged
        If IsNumeric(txbGang4.Text) And txbGang4.Text <> "0" And IsNumeric(txbPrimaer.Text) And txbSekundaer.Text <> "" Then
            txbGesueb4.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang4.Text))
            If IsNumeric(txbRadumfang.Text) And IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax4.Text = clsCalc.Vmax(CDbl(txbGang4.Text))
            Else
                txbVmax4.Text = ""
            End If
        Else
            txbGesueb4.Text = ""
            txbVmax4.Text = ""
        End If
    End Sub

    Private Sub txbGang5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbGang5.TextChanged
        If IsNumeric(txbGang5.Text) And txbGang5.Text <> "0" And IsNumeric(txbPrimaer.Text) And txbSekundaer.Text <> "" Then
            txbGesueb5.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang5.Text))
            If IsNumeric(txbRadumfang.Text) And IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax5.Text = clsCalc.Vmax(CDbl(txbGang5.Text))
            Else
                txbVmax5.Text = ""
            End If
        Else
            txbGesueb5.Text = ""
            txbVmax5.Text = ""
        End If
    End Sub

    Private Sub txbGang6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbGang6.TextChanged
        If IsNumeric(txbGang6.Text) And txbGang6.Text <> "0" And IsNumeric(txbPrimaer.Text) And txbSekundaer.Text <> "" Then
            txbGesueb6.Text = clsCalc.Gesamtuebersetzung(CDbl(txbGang6.Text))
            If IsNumeric(txbRadumfang.Text) And IsNumeric(txbMaxdrehzahl.Text) Then
                txbVmax6.Text = clsCalc.Vmax(CDbl(txbGang6.Text))
            Else
                txbVmax6.Text = ""
            End If
        Else
            txbGesueb6.Text = ""
            txbVmax6.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The maximum engine speed is stored in clsCalc before the per-gear blocks, so the Vmax calls
    ''' below use the new value. As in the circumference handler, a gear whose conditions fail keeps
    ''' the speed it showed earlier.
    ''' </summary>
    Private Sub txbMaxdrehzahl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbMaxdrehzahl.TextChanged
        'Maxdrehzahl als Definition
        clsCalc.Maxdz = txbMaxdrehzahl.Text

        ' Both the circumference and the maximum speed must be numeric here. So the first valid
        ' entry of whichever of the two is filled in last is what fills the speed boxes.
        If IsNumeric(txbGang1.Text) AndAlso txbGang1.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax1.Text = clsCalc.Vmax(CDbl(txbGang1.Text))
        End If
        If IsNumeric(txbGang2.Text) AndAlso txbGang2.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax2.Text = clsCalc.Vmax(CDbl(txbGang2.Text))
        End If
        If IsNumeric(txbGang3.Text) AndAlso txbGang3.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax3.Text = clsCalc.Vmax(CDbl(txbGang3.Text))
        End If
        If IsNumeric(txbGang4.Text) AndAlso txbGang4.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax4.Text = clsCalc.Vmax(CDbl(txbGang4.Text))
        End If
        If IsNumeric(txbGang5.Text) AndAlso txbGang5.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax5.Text = clsCalc.Vmax(CDbl(txbGang5.Text))
        End If
        If IsNumeric(txbGang6.Text) AndAlso txbGang6.Text <> "0" AndAlso IsNumeric(txbPrimaer.Text) AndAlso
            txbSekundaer.Text <> "" AndAlso IsNumeric(txbRadumfang.Text) AndAlso IsNumeric(txbMaxdrehzahl.Text) Then
            txbVmax6.Text = clsCalc.Vmax(CDbl(txbGang6.Text))
        End If

        ' Diagrammraster runs on every change to the maximum speed, whether or not any speed box
        ' was recomputed.
        Diagrammraster()
    End Sub

    ''' <summary>
    ''' The rated engine speed is used by no Vmax or total-ratio call in this file. It is only
    ''' stored in clsCalc before Diagrammraster is called.
    ''' </summary>
    Private Sub txbNenndrehzahl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbNenndrehzahl.TextChanged
        'Nenndrehzahl als Definition
        clsCalc.Nenndz = txbNenndrehzahl.Text

        Diagrammraster()
    End Sub
End Class
