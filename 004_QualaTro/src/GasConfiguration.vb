' Holds gas-type configuration behind one shared instance that is created on first use and reached
' through Config. Both shared Lazy fields use ExecutionAndPublication, so each factory runs at
' most once even when several threads touch them first together. TotalNumberOfGases reports a
' fixed count of 10.
Imports ZeroFormatter
Public Class GasConfiguration

#Region "Fields"
	Public GasTypes As List(Of TypeSensorValue)
	Public ReadOnly GasTypesToAddAsVolumeAndMass() As gasNames
	''' <summary>
	''' Evaluated on the first read of Value by calling GetDefaultGasMix; every later read gets that
	''' same result.
	''' </summary>
	Private Shared ReadOnly CurrentGasMix As New Lazy(Of TypeGasManager)(Function() GetDefaultGasMix, Threading.LazyThreadSafetyMode.ExecutionAndPublication)
	Private Shared ReadOnly mInstance As New Lazy(Of GasConfiguration)(Function() New GasConfiguration(), Threading.LazyThreadSafetyMode.ExecutionAndPublication)
#End Region

#Region "Properties"

	Private mGasMixInUse As New List(Of Integer)
	Public Property GasMixInUse As List(Of Integer)
		Get

		End Get
		Set(ByVal value As List(Of Integer))

		End Set
	End Property

	Public ReadOnly Property TotalNumberOfGases() As Integer
		Get

			Return 10
		End Get
	End Property

#End Region

#Region "Methods"

	Public Sub SetupStandardGas(ByRef GasDustSmokeSensorTypes As Generic.List(Of TypeSensorValue))

	End Sub

#End Region


#Region "Singleton Access"

	Public Shared ReadOnly Property GetDefaultGasMix() As TypeGasManager
		Get

		End Get
	End Property

	Public Shared ReadOnly Property Config() As GasConfiguration
		Get
			' The first call runs the private factory; every later call returns the same object.
			Return mInstance.Value
		End Get
	End Property

#End Region

End Class
