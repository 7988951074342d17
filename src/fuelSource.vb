''' <summary>
''' Primary-energy factor of each fuel, indexed by the fuel-type code of the project file. Slot 0
''' is never filled.
''' </summary>
Public Class fuelSource
	Public source(13) As Double

	''' <summary>
	''' Electricity counts 2.7 and every other fuel 1.1.
	''' </summary>
	Public Function Initfuel() As Object
		source(1) = 1.1 ' natural gas
		source(2) = 1.1 ' LPG
		source(3) = 1.1 ' biogas
		source(4) = 1.1 ' oil
		source(5) = 1.1 ' coal
		source(6) = 1.1 ' anthracite
		source(7) = 1.1 ' smokeless fuel
		source(8) = 1.1 ' dual fuel
		source(9) = 1.1 ' biomass
		source(10) = 2.7 ' grid-supplied electricity
		source(11) = 2.7 ' grid-displaced electricity
		source(12) = 1.1 ' waste heat
		source(13) = 1.1 ' district heating
		Return True
	End Function

End Class
