Public Class frmAddStateInfo

#Region "Event Handling"
    ''' <summary>
    ''' Replaces the designer's White transparency key, so white areas stay visible.
    ''' </summary>
    Private Sub frmAddStateInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Set the Transparency key to Aqua (we want to it show better
        Me.TransparencyKey = Color.Aqua

        'Set local loop control variable 
        Dim index As Integer

        'Populate the Names list box
        For index = 0 To states.GetUpperBound(0)
            ' Items are added in array order and the list is unsorted, so SelectedIndex matches
            ' the array index.
            lbStates.Items.Add(states(index))
        Next index
    End Sub

    Private Sub lbStates_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbStates.SelectedIndexChanged
        'Does various things when the Indext changes
        txtCapital.Text = capitals(lbStates.SelectedIndex)
        txtStateName.Text = states(lbStates.SelectedIndex)
        txtStateBird.Text = stateBird(lbStates.SelectedIndex)
        txtStateFlower.Text = stateFlower(lbStates.SelectedIndex)

        txtYear.Text = stateHood(lbStates.SelectedIndex)
    End Sub
#End Region

End Class
