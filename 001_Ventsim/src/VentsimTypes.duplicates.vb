''' <summary>
''' Records the mouse status at press, move and release; userActionsTypes numbers the viewing and
''' editing actions, fixing each one's value from 0 to 20.
''' </summary>
Public Structure mouseHistoryType
    Public Down As TypeMouseStatus
    Public Move As TypeMouseStatus
    Public Up As TypeMouseStatus
End Structure

Public Enum userActionsTypes
    noaction = 0
    view = 1
    add = 2
    delete = 3
    move = 4
    copy = 5
    selectwindow = 6
    rotateview = 7
    panview = 8
    flyview = 9
    edit = 10
    setlevel = 11
    pasteA = 12
    reverse = 13
    measure = 14
    convertLine = 15
    convertAny = 16
    monitor = 17
    selectSection = 18
    placeRefuge = 19
    constructRoom = 20
End Enum
