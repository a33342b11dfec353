Imports System.Reflection

''' <summary>Drives the form the way a user does: typing into its boxes and clicking its buttons.</summary>
Friend Module FormDriver

    ''' <summary>The form as Main creates it, shown, so that Load has run.</summary>
    Function StartForm() As Global.BikeDesigner.BikeDesigner
        Dim form As New Global.BikeDesigner.BikeDesigner
        form.Show()
        Return form
    End Function

    ''' <summary>Raises the control's Click as a mouse click does, through its own OnClick.</summary>
    Sub ClickOn(ByVal control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Calls one of the control's protected On... methods, which raises its event.</summary>
    Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {e})
    End Sub

    ''' <summary>
    ''' Types a whole setup: primary 1,6, pinion 15, sprocket 43, the given gears, tyre 180/55/17,
    ''' rated 8000 and maximum 10000 rpm.
    ''' </summary>
    Sub TypeSetup(ByVal form As Global.BikeDesigner.BikeDesigner, ByVal ParamArray gears() As String)
        form.txbPrimaer.Text = "1,6"
        form.cboKettenrad.SelectedItem = CShort(43)
        form.cboRitzel.SelectedItem = CShort(15)
        For i As Integer = 0 To gears.Length - 1
            GearBoxes(form)(i).Text = gears(i)
        Next
        form.txbReifenbreite.Text = "180"
        form.txbRaddurchmesser.Text = "17"
        form.txbReifenquerschnitt.Text = "55"
        form.txbNenndrehzahl.Text = "8000"
        form.txbMaxdrehzahl.Text = "10000"
    End Sub

    Function GearBoxes(ByVal form As Global.BikeDesigner.BikeDesigner) As TextBox()
        Return {form.txbGang1, form.txbGang2, form.txbGang3, form.txbGang4, form.txbGang5, form.txbGang6}
    End Function

    Function RatioBoxes(ByVal form As Global.BikeDesigner.BikeDesigner) As TextBox()
        Return {form.txbGesueb1, form.txbGesueb2, form.txbGesueb3, form.txbGesueb4, form.txbGesueb5, form.txbGesueb6}
    End Function

    Function SpeedBoxes(ByVal form As Global.BikeDesigner.BikeDesigner) As TextBox()
        Return {form.txbVmax1, form.txbVmax2, form.txbVmax3, form.txbVmax4, form.txbVmax5, form.txbVmax6}
    End Function

    Function Texts(ByVal boxes As TextBox()) As String()
        Return boxes.Select(Function(box) box.Text).ToArray()
    End Function

End Module
