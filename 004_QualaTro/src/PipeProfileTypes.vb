''' <summary>
''' The pipe's profile, held by TypePipeParameters.profiles.
''' </summary>
Public Structure Profile
End Structure

''' <summary>
''' Fitting losses of a two-way fitting, held by TypePipeParameters.losses.
''' </summary>
Public Structure Type2WaysLosses
End Structure

''' <summary>
''' Fitting losses of a three-way fitting, held by TypePipeParameters.losses3way.
''' </summary>
Public Structure Type3WaysLosses
End Structure
