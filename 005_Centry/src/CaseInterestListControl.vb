''' <summary>
''' Keeps an interest DataTable and shows it in the control's grid each time it is assigned at
''' runtime.
''' </summary>
Public Class CaseInterestListControl
	Private _InterestTable As DataTable = Nothing

	<System.ComponentModel.Browsable(False)>
	Public Property InterestTable As DataTable
		Get
			Return _InterestTable
		End Get
		Set(value As DataTable)
			_InterestTable = value
			' The grid is bound only outside the designer; at design time the table is just
			' stored.
			If Not Me.DesignMode Then
				Me.Grid.DataSource = InterestTable
			End If
		End Set
	End Property
End Class
