' Keeps the gearing panel's derived boxes in step with its inputs: for each of six gears it fills
' a total-ratio box and a top-speed box from the shared clsCalc object. Changing the secondary
' ratio recomputes both boxes for every gear. Changing tyre width, tyre cross-section or rim
' diameter, or showing gpltransmission, refreshes only the top-speed boxes. The tyre handlers
' first store their new text in clsCalc. Then, unless ckbRadumfang is selected, they read the
' recomputed circumference back into txbRadumfang and clsCalc.Radumf, and only after that do they
' call clsCalc.Vmax. Each call passes just the gear's text; the other boxes are only tested to
' decide whether the call happens.
Imports Lybra.Resources
Imports System.Resources
Imports System.Drawing.Drawing2D

Partial Public Class BikeDesigner

    Inherits System.Windows.Forms.Form

#Region "Calc"

#End Region

    ''' <summary>
    ''' Rebuilds both the total-ratio and the top-speed box for each of the six gears, one block per
    ''' gear. A gear that fails its checks therefore affects only its own pair of boxes.
    ''' </summary>
    Private Sub txbSekundaer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbSekundaer.TextChanged

        ' A box whose text is not a number counts as empty, and so does a gear of "0". When the
        ' gear, primary or secondary box is empty, only the ratio box is cleared and txbVmax1
        ' keeps its previous text.
        If IsNumeric(txbGang1.Text) AndAlso Not txbGang1.Text = "0" Then
            ' The primary box must pass IsNumeric; unlike the gear, a primary of "0" is not
            ' singled out and still passes.
            If IsNumeric(txbPrimaer.Text) Then
                ' The secondary box is only tested for non-blank text, not with IsNumeric, so any
                ' text other than "" lets the calculation run.
                If (Not txbSekundaer.Text = "") Then
                    ' Only the gear text is handed over, so primary and secondary act here purely
                    ' as a gate. The ratio is written before the circumference and revs checks, so
                    ' it appears even when no speed can be worked out.
                    txbGesueb1.Text = clsCalc.Gesamtuebersetzung(txbGang1.Text)
                    ' Example: gear "2.5", primary "1.8", secondary "3" and circumference "abc"
                    ' put a ratio into txbGesueb1 and leave txbVmax1 empty.
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax1.Text = clsCalc.Vmax(txbGang1.Text)
                        Else
                            ' A maximum revs that is not numeric empties the speed box, so no old
                            ' top speed sits next to a freshly computed ratio.
                            txbVmax1.Text = ""
                        End If
                    Else
                        ' The same clearing applies when the circumference box holds no number.
                        txbVmax1.Text = ""
                    End If
                Else
                    txbGesueb1.Text = ""
                End If
            Else
                txbGesueb1.Text = ""
            End If
        Else
            txbGesueb1.Text = ""
        End If

        ' Gear 2 follows the gear 1 rules with its own boxes. Only the exact text "0" is refused
        ' as a gear, so "0.0" or "00" pass IsNumeric and still reach the calculation.
        If IsNumeric(txbGang2.Text) AndAlso Not txbGang2.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If (Not txbSekundaer.Text = "") Then
                    txbGesueb2.Text = clsCalc.Gesamtuebersetzung(txbGang2.Text)
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax2.Text = clsCalc.Vmax(txbGang2.Text)
                        Else
                            txbVmax2.Text = ""
                        End If
                    Else
                        txbVmax2.Text = ""
                    End If
                Else
                    txbGesueb2.Text = ""
                End If
            Else
                txbGesueb2.Text = ""
            End If
        Else
            txbGesueb2.Text = ""
        End If

        ' Gear 3, same gate and same clearing of txbGesueb3 and txbVmax3.
        If IsNumeric(txbGang3.Text) AndAlso Not txbGang3.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If (Not txbSekundaer.Text = "") Then
                    txbGesueb3.Text = clsCalc.Gesamtuebersetzung(txbGang3.Text)
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax3.Text = clsCalc.Vmax(txbGang3.Text)
                        Else
                            txbVmax3.Text = ""
                        End If
                    Else
                        txbVmax3.Text = ""
                    End If
                Else
                    txbGesueb3.Text = ""
                End If
            Else
                txbGesueb3.Text = ""
            End If
        Else
            txbGesueb3.Text = ""
        End If

        ' Gear 4, same gate; its result goes to txbGesueb4 and txbVmax4.
        If IsNumeric(txbGang4.Text) AndAlso Not txbGang4.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If (Not txbSekundaer.Text = "") Then
                    txbGesueb4.Text = clsCalc.Gesamtuebersetzung(txbGang4.Text)
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax4.Text = clsCalc.Vmax(txbGang4.Text)
                        Else
                            txbVmax4.Text = ""
                        End If
                    Else
                        txbVmax4.Text = ""
                    End If
                Else
                    txbGesueb4.Text = ""
                End If
            Else
                txbGesueb4.Text = ""
            End If
        Else
            txbGesueb4.Text = ""
        End If

        ' Gear 5, same gate; its result goes to txbGesueb5 and txbVmax5.
        If IsNumeric(txbGang5.Text) AndAlso Not txbGang5.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If (Not txbSekundaer.Text = "") Then
                    txbGesueb5.Text = clsCalc.Gesamtuebersetzung(txbGang5.Text)
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax5.Text = clsCalc.Vmax(txbGang5.Text)
                        Else
                            txbVmax5.Text = ""
                        End If
                    Else
                        txbVmax5.Text = ""
                    End If
                Else
                    txbGesueb5.Text = ""
                End If
            Else
                txbGesueb5.Text = ""
            End If
        Else
            txbGesueb5.Text = ""
        End If

        ' Gear 6 is the last block; no seventh gear is handled anywhere in this handler.
        If IsNumeric(txbGang6.Text) AndAlso Not txbGang6.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If (Not txbSekundaer.Text = "") Then
                    txbGesueb6.Text = clsCalc.Gesamtuebersetzung(txbGang6.Text)
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax6.Text = clsCalc.Vmax(txbGang6.Text)
                        Else
                            txbVmax6.Text = ""
                        End If
                    Else
                        txbVmax6.Text = ""
                    End If
                Else
                    txbGesueb6.Text = ""
                End If
            Else
                txbGesueb6.Text = ""
            End If
        Else
            txbGesueb6.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' VisibleChanged fires both when the panel is shown and when it is hidden. Work is done only
    ''' on showing, so the circumference and speeds match clsCalc's tyre data at the moment the
    ''' panel appears.
    ''' </summary>
    Private Sub gpltransmission_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gpltransmission.VisibleChanged

        If gpltransmission.Visible Then
            ' While ckbRadumfang is selected, the hand-entered circumference is kept. Otherwise it
            ' is recomputed from the tyre sizes held in clsCalc.
            If Not ckbRadumfang.Selected Then
                ' Reifenumfang is read from whatever tyre width, cross-section and rim diameter
                ' clsCalc currently holds. Those values are stored by the tyre handlers further
                ' down.
                txbRadumfang.Text = clsCalc.Reifenumfang
                ' Copying the box text back into clsCalc.Radumf makes the box and clsCalc hold the
                ' same circumference before any Vmax call below.
                clsCalc.Radumf = txbRadumfang.Text
            End If

            ' Unlike the secondary-ratio handler, a failed check clears nothing here. A gear that
            ' no longer qualifies keeps its previous speed text, and the ratio boxes are not
            ' touched at all.
            If IsNumeric(txbGang1.Text) AndAlso Not txbGang1.Text = "0" Then
                If IsNumeric(txbPrimaer.Text) Then
                    If Not txbSekundaer.Text = "" Then
                        If IsNumeric(txbRadumfang.Text) Then
                            If IsNumeric(txbMaxdrehzahl.Text) Then
                                txbVmax1.Text = clsCalc.Vmax(txbGang1.Text)
                            End If
                        End If
                    End If
                End If
            End If

            ' Gear 2, same five checks; only txbVmax2 can change.
            If IsNumeric(txbGang2.Text) AndAlso Not txbGang2.Text = "0" Then
                If IsNumeric(txbPrimaer.Text) Then
                    If Not txbSekundaer.Text = "" Then
                        If IsNumeric(txbRadumfang.Text) Then
                            If IsNumeric(txbMaxdrehzahl.Text) Then
                                txbVmax2.Text = clsCalc.Vmax(txbGang2.Text)
                            End If
                        End If
                    End If
                End If
            End If

            ' Gear 3, same five checks; only txbVmax3 can change.
            If IsNumeric(txbGang3.Text) AndAlso Not txbGang3.Text = "0" Then
                If IsNumeric(txbPrimaer.Text) Then
                    If Not txbSekundaer.Text = "" Then
                        If IsNumeric(txbRadumfang.Text) Then
                            If IsNumeric(txbMaxdrehzahl.Text) Then
                                txbVmax3.Text = clsCalc.Vmax(txbGang3.Text)
                            End If
                        End If
                    End If
                End If
            End If

            ' Gear 4, same five checks; only txbVmax4 can change.
            If IsNumeric(txbGang4.Text) AndAlso Not txbGang4.Text = "0" Then
                If IsNumeric(txbPrimaer.Text) Then
                    If Not txbSekundaer.Text = "" Then
                        If IsNumeric(txbRadumfang.Text) Then
                            If IsNumeric(txbMaxdrehzahl.Text) Then
                                txbVmax4.Text = clsCalc.Vmax(txbGang4.Text)
                            End If
                        End If
                    End If
                End If
            End If

            ' Gear 5, same five checks; only txbVmax5 can change.
            If IsNumeric(txbGang5.Text) AndAlso Not txbGang5.Text = "0" Then
                If IsNumeric(txbPrimaer.Text) Then
                    If Not txbSekundaer.Text = "" Then
                        If IsNumeric(txbRadumfang.Text) Then
                            If IsNumeric(txbMaxdrehzahl.Text) Then
                                txbVmax5.Text = clsCalc.Vmax(txbGang5.Text)
                            End If
                        End If
                    End If
                End If
            End If

            ' Gear 6, same five checks; only txbVmax6 can change.
            If IsNumeric(txbGang6.Text) AndAlso Not txbGang6.Text = "0" Then
                If IsNumeric(txbPrimaer.Text) Then
                    If Not txbSekundaer.Text = "" Then
                        If IsNumeric(txbRadumfang.Text) Then
                            If IsNumeric(txbMaxdrehzahl.Text) Then
                                txbVmax6.Text = clsCalc.Vmax(txbGang6.Text)
                            End If
                        End If
                    End If
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' A new tyre width changes the circumference input, so the handler refreshes only the Vmax
    ''' boxes; the txbGesueb boxes keep their values.
    ''' </summary>
    Private Sub txbReifenbreite_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbReifenbreite.TextChanged

        ' The width must be stored before Reifenumfang is read, or the circumference would still
        ' be computed from the old width.
        clsCalc.Reifenbr = txbReifenbreite.Text
        ' With ckbRadumfang selected, the new width is still stored in clsCalc. The circumference
        ' entered by hand stays, both in the box and in clsCalc.Radumf.
        If Not ckbRadumfang.Selected Then
            txbRadumfang.Text = clsCalc.Reifenumfang
            clsCalc.Radumf = txbRadumfang.Text
        End If

        ' The six gear blocks repeat the gate from the panel-visible handler. A block whose gear
        ' fails any check leaves its speed box as it was.
        If IsNumeric(txbGang1.Text) AndAlso Not txbGang1.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax1.Text = clsCalc.Vmax(txbGang1.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 2; the speed is recomputed only if every box in the gate qualifies.
        If IsNumeric(txbGang2.Text) AndAlso Not txbGang2.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax2.Text = clsCalc.Vmax(txbGang2.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 3; the speed is recomputed only if every box in the gate qualifies.
        If IsNumeric(txbGang3.Text) AndAlso Not txbGang3.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax3.Text = clsCalc.Vmax(txbGang3.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 4; the speed is recomputed only if every box in the gate qualifies.
        If IsNumeric(txbGang4.Text) AndAlso Not txbGang4.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax4.Text = clsCalc.Vmax(txbGang4.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 5; the speed is recomputed only if every box in the gate qualifies.
        If IsNumeric(txbGang5.Text) AndAlso Not txbGang5.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax5.Text = clsCalc.Vmax(txbGang5.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 6, the last block, follows the same gate.
        If IsNumeric(txbGang6.Text) AndAlso Not txbGang6.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax6.Text = clsCalc.Vmax(txbGang6.Text)
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs the same sequence as the width handler, driven by the tyre cross-section instead.
    ''' </summary>
    Private Sub txbReifenquerschnitt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbReifenquerschnitt.TextChanged

        ' The cross-section is stored before the circumference is recomputed, because Reifenumfang
        ' is read from clsCalc, not from this box.
        clsCalc.Reifenq = txbReifenquerschnitt.Text
        ' The hand-entered circumference wins while ckbRadumfang is selected, so a cross-section
        ' change then alters no speed through the circumference.
        If Not ckbRadumfang.Selected Then
            txbRadumfang.Text = clsCalc.Reifenumfang
            clsCalc.Radumf = txbRadumfang.Text
        End If

        ' The gear blocks only run Vmax when the gate passes and never clear a speed box.
        If IsNumeric(txbGang1.Text) AndAlso Not txbGang1.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax1.Text = clsCalc.Vmax(txbGang1.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 2; same gate as gear 1.
        If IsNumeric(txbGang2.Text) AndAlso Not txbGang2.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax2.Text = clsCalc.Vmax(txbGang2.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 3; same gate as gear 1.
        If IsNumeric(txbGang3.Text) AndAlso Not txbGang3.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax3.Text = clsCalc.Vmax(txbGang3.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 4; same gate as gear 1.
        If IsNumeric(txbGang4.Text) AndAlso Not txbGang4.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax4.Text = clsCalc.Vmax(txbGang4.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 5; same gate as gear 1.
        If IsNumeric(txbGang5.Text) AndAlso Not txbGang5.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax5.Text = clsCalc.Vmax(txbGang5.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 6; same gate as gear 1.
        If IsNumeric(txbGang6.Text) AndAlso Not txbGang6.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax6.Text = clsCalc.Vmax(txbGang6.Text)
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs the same sequence as the width handler, driven by the rim diameter.
    ''' </summary>
    Private Sub txbRaddurchmesser_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbRaddurchmesser.TextChanged

        ' The diameter must reach clsCalc before Reifenumfang is read on the next lines.
        clsCalc.Raddurchm = txbRaddurchmesser.Text
        ' With ckbRadumfang not selected, the box and clsCalc.Radumf are both overwritten with the
        ' computed circumference, replacing any value typed into txbRadumfang.
        If Not ckbRadumfang.Selected Then
            txbRadumfang.Text = clsCalc.Reifenumfang
            clsCalc.Radumf = txbRadumfang.Text
        End If

        ' The speeds are refreshed after Radumf has been updated. An empty or non-numeric
        ' circumference blocks every block, and the old speeds stay.
        If IsNumeric(txbGang1.Text) AndAlso Not txbGang1.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax1.Text = clsCalc.Vmax(txbGang1.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 2; only txbVmax2 can change.
        If IsNumeric(txbGang2.Text) AndAlso Not txbGang2.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax2.Text = clsCalc.Vmax(txbGang2.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 3; only txbVmax3 can change.
        If IsNumeric(txbGang3.Text) AndAlso Not txbGang3.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax3.Text = clsCalc.Vmax(txbGang3.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 4; only txbVmax4 can change.
        If IsNumeric(txbGang4.Text) AndAlso Not txbGang4.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax4.Text = clsCalc.Vmax(txbGang4.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 5; only txbVmax5 can change.
        If IsNumeric(txbGang5.Text) AndAlso Not txbGang5.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax5.Text = clsCalc.Vmax(txbGang5.Text)
                        End If
                    End If
                End If
            End If
        End If

        ' Gear 6 ends the handler; as in the other tyre handlers, no ratio box is written here.
        If IsNumeric(txbGang6.Text) AndAlso Not txbGang6.Text = "0" Then
            If IsNumeric(txbPrimaer.Text) Then
                If Not txbSekundaer.Text = "" Then
                    If IsNumeric(txbRadumfang.Text) Then
                        If IsNumeric(txbMaxdrehzahl.Text) Then
                            txbVmax6.Text = clsCalc.Vmax(txbGang6.Text)
                        End If
                    End If
                End If
            End If
        End If

    End Sub

End Class
