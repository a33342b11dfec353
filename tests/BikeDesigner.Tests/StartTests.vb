<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub LoadOffersTheSprocketsAndShowsTheFirstSecondaryRatio()
        Using form As New Global.BikeDesigner.BikeDesigner
            form.Show()
            ' Range(10, 16) gives the pinions 10 to 25, and Range(15, 36) gives the sprockets 15
            ' to 50.
            Assert.Equal(Enumerable.Range(10, 16), form.cboRitzel.Items.Cast(Of Short).Select(Function(i) CInt(i)))
            Assert.Equal(Enumerable.Range(15, 36), form.cboKettenrad.Items.Cast(Of Short).Select(Function(i) CInt(i)))
            Assert.Equal("10", form.cboRitzel.SelectedItem.ToString)
            Assert.Equal("15", form.cboKettenrad.SelectedItem.ToString)
            ' The first choices give 15 / 10 = 1,5.
            Assert.Equal("1,5", form.txbSekundaer.Text)
        End Using
    End Sub

End Class
