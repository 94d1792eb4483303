''' <summary>
''' A serializable value pair holding two Integer fields, Inlet and Outlet.
''' </summary>
<Serializable()>
Public Structure NodePoint

  Public Inlet As Integer
  Public Outlet As Integer

End Structure
