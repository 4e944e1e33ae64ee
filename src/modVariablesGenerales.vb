''' <summary>
''' Holds public variables that any part of the program can read or change: action type, creature
''' identifiers, characteristic scores, level, creation mode, start coordinates and the NomBase,
''' Driver and Dalvara strings.
''' </summary>
Module modVariablesGenerales
	Public TypeAction As String
	Public intIDTypeCreature As Integer
	Public intIDCreature As Integer
	Public intCourage As Integer
	Public intIntelligence As Integer
	Public intCharisme As Integer
	Public intAdresse As Integer
	Public intForce As Integer
	Public intPoidsPortable As Integer
	Public intFortune As Integer
	Public intAttaque As Integer
	Public intParade As Integer
	Public intEnergieVitale As Integer
	Public intEnergieAstrale As Integer
	Public intKarma As Integer
	Public NiveauCreature As Integer
	Public ModeCreation As Integer

	''' <summary>
	''' In VB.NET both DepartX and DepartY take the Short type.
	''' </summary>
	Public DepartX, DepartY As Short
       Public NomBase As String
       Public Driver As String
       Public Dalvara As String
   End Module
