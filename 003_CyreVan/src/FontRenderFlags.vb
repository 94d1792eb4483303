''' <summary>
''' Possible values for editing font rendering
''' </summary>
''' <summary>
''' Each value is its own bit, so options combine with Or: Centered Or Filtered is 5.
''' </summary>
<Flags()> Public Enum FontRenderFlags
   None = 0
   Centered = &H1
   TwoSided = &H2
   Filtered = &H4
   Right = &H8
End Enum
