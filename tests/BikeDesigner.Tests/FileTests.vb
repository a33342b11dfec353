Imports System.IO

''' <summary>Saving and opening a setup (clsDataReader) and the settings in the isolated store.</summary>
Public Class FileTests

    ''' <summary>Each box and the clsDataReader property it is kept under, in the order btnOeffnen_Click fills them.</summary>
    Private Shared Function Fields(ByVal form As Global.BikeDesigner.BikeDesigner) As (Name As String, Box As Control)()
        ' The names are handed to CallByName, which looks each property up by name at run time, so
        ' each must match a clsDataReader property exactly. The same list serves both forms, so
        ' the nth box of one form pairs with the nth box of the other.
        Return {("Primaer", form.txbPrimaer), ("Ritzel", form.cboRitzel), ("Kettenrad", form.cboKettenrad),
                ("Sekundaer", form.txbSekundaer), ("Reifenbr", form.txbReifenbreite), ("Raddurchm", form.txbRaddurchmesser),
                ("ReifenQ", form.txbReifenquerschnitt), ("Radumfang", form.txbRadumfang), ("Nenndrehz", form.txbNenndrehzahl),
                ("Maxdrehz", form.txbMaxdrehzahl), ("Kommentar", form.txbKommentar), ("gang1", form.txbGang1),
                ("gang2", form.txbGang2), ("gang3", form.txbGang3), ("gang4", form.txbGang4), ("gang5", form.txbGang5),
                ("gang6", form.txbGang6)}
    End Function

    <Fact>
    Public Sub ASavedSetupOpensIntoASecondFormWithTheSameResults()
        Dim file As String = Path.GetTempFileName()
        ' Two forms are used so that the second gets its values only through the file.
        Using first = StartForm(), second = StartForm()
            TypeSetup(first, "2,5", "1,8", "1,4", "1,15", "0,95", "0,8")
            ' The click makes the circumference box editable; without it the typed 2000 would be
            ' replaced by the value worked out from the tyre.
            ClickOn(first.ckbRadumfang)
            first.txbRadumfang.Text = "2000"
            first.txbKommentar.Text = "Rennstrecke"

            ' The circumference toggle is a Boolean rather than a box text, so it is set here and
            ' not through Fields.
            Dim saved As New clsDataReader With {.Filename = file, .ckbRadumfang = first.ckbRadumfang.Selected}
            For Each field In Fields(first)
                ' CallType.Let sets the named property to the box's text.
                CallByName(saved, field.Name, CallType.Let, field.Box.Text)
            Next
            saved.saving()

            Dim opened As New clsDataReader With {.Filename = file}
            opened.loadfile()
            For Each field In Fields(second)
                field.Box.Text = CStr(CallByName(opened, field.Name, CallType.Get))
            Next
            ' The toggle is copied back by hand because Fields carries only texts.
            second.ckbRadumfang.Selected = opened.ckbRadumfang

            Assert.True(second.ckbRadumfang.Selected)
            Assert.Equal(Fields(first).Select(Function(f) f.Box.Text), Fields(second).Select(Function(f) f.Box.Text))
            ' The second form works out its ratios and speeds again from the texts it was given,
            ' so equal results show the inputs round-tripped.
            Assert.Equal(Texts(RatioBoxes(first)), Texts(RatioBoxes(second)))
            Assert.Equal(Texts(SpeedBoxes(first)), Texts(SpeedBoxes(second)))
            ' For first gear at 10000 rpm with the typed 2000 mm: 1,6 × 2,867 × 2,5 = 11,468, then
            ' 10000 / 11,468 × 2 m × 60 / 1000 ≈ 104,64 km/h.
            Assert.Equal("104,64", second.txbVmax1.Text)
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub AnEmptyFileOpensAsTheDefaults()
        Dim file As String = Path.GetTempFileName()
        ' These preset values show that loading an empty file resets them: the texts become
        ' Nothing and the toggle becomes False.
        Dim opened As New clsDataReader With {.Filename = file, .Primaer = "1,6", .gang1 = "2,5", .ckbRadumfang = True}
        opened.loadfile()
        Assert.Null(opened.Primaer)
        Assert.Null(opened.gang1)
        Assert.False(opened.ckbRadumfang)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub TheIsolatedStoreKeepsTheSettings()
        Dim setup As New clsDataReader.AppData With {.Primärübersetzung = "1,6", .Gang1 = "2,5", .Kommentar = "Straße", .ckbRadumfang = True}
        ' Saving reports success with True.
        Assert.True(clsDataReader.AppDataManager.SaveClientConfigIS(setup, "BikeDesigner.Tests.xml"))
        ' The result is cast back to AppData with CType.
        Dim loaded = CType(clsDataReader.AppDataManager.LoadClientConfigIS(New clsDataReader.AppData, "BikeDesigner.Tests.xml"), clsDataReader.AppData)
        Assert.Equal("1,6", loaded.Primärübersetzung)
        Assert.Equal("2,5", loaded.Gang1)
        Assert.Equal("Straße", loaded.Kommentar)
        Assert.True(loaded.ckbRadumfang)
    End Sub

End Class
