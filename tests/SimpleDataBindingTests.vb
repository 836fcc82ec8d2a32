Imports SimpleDataBinding

Public Class SimpleDataBindingTests
    ''' <summary>
    ''' Reads each item as the list box displays it, through GetItemText, so the tests compare the
    ''' shown names rather than the bound objects.
    ''' </summary>
    Private Shared Function Names(ByVal form As frmBinding1) As String()
        Return form.ListBox1.Items.Cast(Of Object).Select(Function(p) form.ListBox1.GetItemText(p)).ToArray
    End Function

    <Fact>
    Sub PeopleListShowsNamesAndTheNavigatorMovesAndDeletes()
        Using form As New frmBinding1
            form.Show()
            Assert.Equal({"Alan Porter", "Brian Hale", "Carl Tanner", "Dana Tanner", "Evan Moss"}, Names(form))
            ' The count label reads "of" plus the number of rows in the bound list, which is five
            ' at the start.
            Assert.Equal("of 5", form.BindingNavigatorCountItem.Text)
            form.BindingNavigatorMoveLastItem.PerformClick()
            Assert.Equal("Evan Moss", form.ListBox1.Text)
            ' Position is one-based, so the last of five rows shows 5.
            Assert.Equal("5", form.BindingNavigatorPositionItem.Text)
            form.BindingNavigatorMovePreviousItem.PerformClick()
            Assert.Equal("Dana Tanner", form.ListBox1.Text)
            ' Moving first and then next lands on the second row, which the delete below removes
            ' while the other four keep their order.
            form.BindingNavigatorMoveFirstItem.PerformClick()
            form.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal("Brian Hale", form.ListBox1.Text)
            form.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal({"Alan Porter", "Carl Tanner", "Dana Tanner", "Evan Moss"}, Names(form))
            Assert.Equal("of 4", form.BindingNavigatorCountItem.Text)
        End Using
    End Sub

    <Fact>
    Sub AddAppendsFranLoweOnEachClick()
        Using form As New frmBinding1
            form.Show()
            form.BindingNavigatorAddNewItem.PerformClick()
            form.BindingNavigatorAddNewItem.PerformClick()
            ' Skip(5) passes over the five starting rows, so both added rows sit at the end, and
            ' the count goes from 5 to 7.
            Assert.Equal({"Fran Lowe", "Fran Lowe"}, Names(form).Skip(5).ToArray)
            Assert.Equal("of 7", form.BindingNavigatorCountItem.Text)
        End Using
    End Sub

    <Fact>
    Sub AppliancesAndObjectsAreListed()
        Using form As New frmBinding1
            form.Show()
            Assert.Equal({"Water Softner", "Chest Freezer", "Water Pump", "Wood Stove"}, form.ComboBox1.Items.Cast(Of String).ToArray)
            ' After Show, the first entry is selected at index 0.
            Assert.Equal(0, form.ComboBox1.SelectedIndex)
            Assert.Equal({6, 5, 34, 9}, form.ListBox2.Items.Cast(Of Integer).ToArray)
        End Using
    End Sub
End Class
