Imports StatesInformation

Public Class StatesInformationTests
    <Fact>
    Sub PickingAStateFillsItsFiveBoxes()
        Using form As New frmAddStateInfo
            form.Show()
            ' The list index lines up with the shared states, capitals, stateHood, stateFlower and
            ' stateBird values, which are read below by the same index.
            Assert.Equal(50, form.lbStates.Items.Count)
            ' Indexes 0, 22 and 49 cover the first, a middle and the last entry. Setting
            ' SelectedIndex alone fills the boxes.
            For Each index In {0, 22, 49}
                form.lbStates.SelectedIndex = index
                Assert.Equal(states(index), form.txtStateName.Text)
                Assert.Equal(capitals(index), form.txtCapital.Text)
                Assert.Equal(CStr(stateHood(index)), form.txtYear.Text)
                Assert.Equal(stateFlower(index), form.txtStateFlower.Text)
                Assert.Equal(stateBird(index), form.txtStateBird.Text)
            Next
            ' After the loop, the last pick, index 49, is still shown.
            Assert.Equal("Wyoming", form.txtStateName.Text)
            Assert.Equal("Cheyenne", form.txtCapital.Text)
        End Using
    End Sub

    <Fact>
    Sub RangeChecksThrowAndKeepTheOldValue()
        Dim state As New State("Ohio", "OH", "Columbus", 11000000)
        ' Population accepts 5 but rejects 0 and Long.MaxValue, and a rejected assignment leaves
        ' the earlier value in place.
        state.Population = 5
        Assert.Throws(Of ArgumentException)(Sub() state.Population = 0)
        Assert.Throws(Of ArgumentException)(Sub() state.Population = Long.MaxValue)
        Assert.Equal(5L, state.Population)
        state.AreaSquareMiles = 7 : state.WaterSquareMiles = 8 : state.LandSquareMiles = 9
        ' Each area property rejects its own bad value, while all three keep 7, 8 and 9.
        Assert.Throws(Of ArgumentException)(Sub() state.AreaSquareMiles = -1)
        Assert.Throws(Of ArgumentException)(Sub() state.WaterSquareMiles = 0)
        Assert.Throws(Of ArgumentException)(Sub() state.LandSquareMiles = Long.MaxValue)
        Assert.Equal({7L, 8L, 9L}, {state.AreaSquareMiles, state.WaterSquareMiles, state.LandSquareMiles})
        state.NumberOfCounties = 88
        Assert.Throws(Of ArgumentException)(Sub() state.NumberOfCounties = Integer.MaxValue)
        Assert.Equal(88, state.NumberOfCounties)
        state.EnteredUnion = #3/1/1803#
        Assert.Throws(Of ArgumentException)(Sub() state.EnteredUnion = Date.MaxValue)
        Assert.Equal(#3/1/1803#, state.EnteredUnion)
    End Sub

    <Fact>
    Sub AreaCodesFrom100To999AreStoredInOrder()
        Dim state As New State
        ' 99 and 1000 fall outside 100 to 999 and are skipped without an exception, while 100 and
        ' 999 are kept. The stored codes are therefore 100, 614 and 999, in the order added.
        state.AddAreaCode(99)
        state.AddAreaCode(100)
        state.AddAreaCodes({1000, 614, 999})
        Assert.Equal(100, state.AreaCodes(0))
        Assert.Equal(614, state.AreaCodes(1))
        Assert.Equal(999, state.AreaCodes(2))
        ' Index 3 throws, which shows that exactly three codes were stored.
        Assert.Throws(Of IndexOutOfRangeException)(Function() state.AreaCodes(3))
    End Sub
End Class
