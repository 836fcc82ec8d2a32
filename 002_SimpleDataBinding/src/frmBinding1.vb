Public Class frmBinding1
    Private list1 As New List(Of Person)
    Private bindingSource1 As New BindingSource
    Private bindingSource2 As New BindingSource
    Private bindingSource3 As New BindingSource

    Private Sub frmBinding1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load form

        ' Add items to generic list
        Me.list1.Add(New Person("Alan Porter", 32))
        Me.list1.Add(New Person("Brian Hale", 17))
        Me.list1.Add(New Person("Carl Tanner", 45))
        Me.list1.Add(New Person("Dana Tanner", 21))
        Me.list1.Add(New Person("Evan Moss", 23))

        ' Bind generic list to list box
        ' Makes each item of the list a ticker on the person object 
        Me.bindingSource1.AllowNew = True
        Me.bindingSource1.DataSource = Me.list1
        Me.BindingNavigator1.BindingSource = Me.bindingSource1
        ' This reads the source back from the navigator, so it must follow the line above; before
        ' that line the navigator has no binding source.
        Me.ListBox1.DataSource = Me.BindingNavigator1.BindingSource

        ' create binding source for settings data for combobox
        ' binding source provides extra functionality over using genric list for binding
        Dim gList As String() = New String(3) {}
        gList(0) = "Water Softner"
        gList(1) = "Chest Freezer"
        gList(2) = "Water Pump"
        gList(3) = "Wood Stove"
        ' An array is fixed size, so no items can be added to this list through the binding
        ' source.
        Me.bindingSource2.DataSource = gList

        ' Set combo box datasource to binding source for list
        Me.ComboBox1.DataSource = Me.bindingSource2

        ' Select first item in list
        Me.ComboBox1.SelectedIndex = 0

        ' create binding source for listbox
        Dim aList As New ArrayList
        aList.Add(6)
        aList.Add(5)
        aList.Add(34)
        aList.Add(9)
        Me.bindingSource3.DataSource = aList

        ' bind listbox directly to arraylist via bindingsource
        Me.ListBox2.DataSource = Me.bindingSource3

    End Sub
    ''' <summary>
    ''' The navigator's AddNewItem is Nothing, so only this handler adds a person on click, and each
    ''' click adds another identical entry.
    ''' </summary>
    Public Sub addNewPerson() Handles BindingNavigatorAddNewItem.Click
        ' create new person
        Dim fred As New Person("Fran Lowe", 9)

        ' add new person to list via binding source 
        Me.bindingSource1.Add(fred)
    End Sub

End Class
