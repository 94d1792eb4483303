' Declares spreadsheet and text file kinds plus a serializable set of three fix flags, each False
' by default.
Imports System
Imports System.Xml.Schema
Imports Ventsim.PublicEnums

Public Enum typeFile
    xls
    xlsx
    csv
    txt
End Enum

<Serializable> Public Structure typeFixStore
    Dim FixQAdd As Boolean
    Dim FixQResist As Boolean
    Dim fixPressure As Boolean
End Structure
