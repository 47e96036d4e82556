Module DalroRaLib
	''' <summary>
	''' Bounds 0 to 12 give 13 elements.
	''' </summary>
	Public mMeses(12) As TD_meses
    Friend Structure TD_meses ' tipo definido pelo o usuario
        Dim DiasMes As Short
        Dim NomeMes As String
    End Structure
	''' <summary>
	''' Empty means no date picked.
	''' </summary>
	Public gsData As String = ""
End Module
