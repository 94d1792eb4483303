Imports QualaTro

<Serializable()>
Public Structure TypeAirStates
	''' <summary>
	''' Radiation heat in J
	''' </summary>
	Public flywheel As Double
	Public Sub ResetFlywheel()
		flywheel = 0
	End Sub
	''' <summary>
	''' Radiation for the segment to the configured offset in W/kg/s
	''' </summary>
	Public r As Double
	''' <summary>
	''' Dry bulb temperature on entry in KelvinΔ
	''' </summary>
	Public drybulbOnEntry As Double
	''' <summary>
	''' Dry bulb temperature average across tunnel segment in KelvinΔ
	''' </summary>
	Public drybulbAvg As Double
	''' <summary>
	''' Dry bulb temperature at the offset of where the air actually contacts the rock befor econtinuing
	''' </summary>
	Public drybulbX As Double

	''' <summary>
	''' Wet bulb on entry in KelvinΔ
	''' </summary>
	Public wetbulb As Double

	''' <summary>
	''' Wet bulb on exit in KelvinΔ
	''' </summary>
	Public wetbulbX As Double

	''' <summary>
	''' Latent heat of air and water in air in J
	''' </summary>
	Public latent As Double

	''' <summary>
	''' Sensible heat of air in J
	''' </summary>
	Public sensible As Double

	''' <summary>
	''' Corrected flow in m3/sec at 311K and 1atm
	''' </summary>
	Public flow_corrected As Double

	''' <summary>
	''' Direction of air flow based on flow direction
	''' </summary>
	Public direction As Integer
	''' <summary>
	''' The work of this branch itself (not the return)
	''' </summary>
	Public workW_local As Double
	''' <summary>
	''' The work at the highest indexed of the airway
	''' </summary>
	Public workW_remote As Double
	''' <summary>
	''' The difference in workW between highest and lowest index
	''' </summary>
	Public workdiff As Double
	''' <summary>
	''' Ignorable
	''' </summary>
	Public totalH As Double
	''' <summary>
	''' Air state blended by clsMaths.BlendTemps: temperature, enthalpy, moisture, pressure and specific volume
	''' </summary>
	Public temp, h, x, p, v As Double


	''' <summary>
	''' Sensible heat; setting it sets sensible.
	''' </summary>
	Public Property S() As Double
		Get
			Return sensible
		End Get
		Set(value As Double)
			sensible = value
		End Set
	End Property
	Public Function M() As Double
		Return latent
	End Function

	''' <summary>
	''' Positions up to and including 1 give the segment average. Only positions beyond 1 switch to
	''' the value at the contact offset.
	''' </summary>
	Public Function DryBulbAverage(Optional iconpos As Single = 0.5) As Double
		If iconpos > 1 Then
			Return drybulbX
		Else
			Return drybulbAvg
		End If
	End Function
	Public Function WetBulbAverage(Optional iconpos As Single = 0.5) As Double
		If iconpos > 1 Then
			Return wetbulbX
		Else
			Return wetbulb
		End If
	End Function

	Public Function ToStringFile(header As Boolean, compareOnly As Boolean) As String
		If header Then
			If compareOnly Then
				Return "S,M,r,dr,c,db,w,q,dbx,volume"
			ElseIf ConfigureOptions.compareToFile Then
				Return "S,M,Direction,Sensible,Latent,Joules per kg/s,Joules,analyticRF,FAIRWAY,CODE_AREA,REHEAT_WIDTH,RADIUS_HYDRAULIC,ENTRY_DIAMETER, EXIT_DIAMETER,head_difference,K,COBolted,boltedPerimeter,density,windspeed,cfm,bulkRF,Caff,CAff_1361,_In_WB,_In_DB,_Out_DB,_Heat_Transfer,ty,pc,k,DIptr,Δ,n,p,V,t,xbhWater,xbh,Work_difference,Work_upstream,Work_downstream,Fix,qm,yw,muSubl,Qfill,NorthEasting,Elevation,Grav,deltaW"
			Else
				Return "S,M,Direction,Sensible,Latent,Joules per kg/s,Joules"
			End If
		Else
			' "#.000" drops a zero integer part, so 0.5 is written as ".500" and 12.3456 as
			' "12.346". The line ends with a comma so that more columns can follow.
			Return String.Format("{0:#.000},{1:#.000},", S, M)
		End If
	End Function
	Public WriteOnly Property allWetbulb As Double
		Set(value As Double)
			wetbulb = value
			wetbulbX = value
		End Set
	End Property
	''' <summary>
	''' This sets all three dry bulb readings, which keeps the entry, average and offset
	''' temperatures equal until each is computed.
	''' </summary>
	Public WriteOnly Property allDrybulb As Double
		Set(value As Double)
			drybulbAvg = value
			drybulbOnEntry = value
			drybulbX = value
		End Set
	End Property

	''' <summary>
	''' The ideal gas law with 287.058 J/(kg·K), the gas constant for dry air. drybulbAvg must be
	''' set first, and a value of 0 gives Infinity. For example, 101325 Pa at 293.15 K gives about
	''' 1.204 kg/m3. The wet density adds the moisture that wetbulb gives, so set wetbulb first too.
	''' </summary>
	Public WriteOnly Property pressure As Double
		Set(value As Double)
			wetDensity = Psychrometrics.WetDensityWB(wetbulb - 273.15, drybulbAvg - 273.15, value)

			dryDensity = value / (287.058 * drybulbAvg)
		End Set
	End Property
	''' <summary>
	''' Viscosity in Pa*s
	''' </summary>
	Public viscosity As Double

	''' <summary>
	''' Wet density in kg/m3
	''' </summary>
	Public Property wetDensity As Double
	''' <summary>
	''' Dry density in kg/m3
	''' </summary>
	Public Property dryDensity As Double
	''' <summary>
	''' Viscosity in  1.45× 10-5 * T3/2 / (T + 110 C ) if in Celsius, or 1.45x10-5 * (T Kelvin-273.15)3/2 / (T Kelvin -273.15 +110) if in Kelvin
	''' </summary>
	Public viscosity2 As Double
End Structure
