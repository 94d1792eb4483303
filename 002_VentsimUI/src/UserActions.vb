Option Explicit On

''' <summary><see cref="userActionsTypes"/> defines the current state of the mouse operations.</summary>
''' <remarks>The list contains the primary action types.  When a primary action is performed, other actions will be performed as long as they are checked (true) in the group of action checkboxes and the action occurs.  If any of the other actions are not checked
''' they will not be performed.  For example, when adding objects, if the 'setLevel' action is checked when a point is clicked the level will be set and displayed by the program.  If not checked 
''' the level will not change.  These 'other' actions will be noted in the userActionControl group code.</remarks>
Public Enum userActionsTypes
    ''' <summary> = 0; The mouse will select objects..</summary>
    noaction = 0
    ''' <summary> = 1; The mouse will do nothing with regards to objects, but will change mouse button functions to affect the view.</summary>
    view = 1
    ''' <summary> = 2; The mouse will add objects to the selected point file</summary>
    [add] = 2
    ''' <summary> = 3; The mouse will delete a selected object.</summary>
    [delete] = 3
    ''' <summary> = 4; The mouse will move a selected object.</summary>
    move = 4
    ''' <summary> = 5; The mouse will copy a selected object.</summary>
    copy = 5
    ''' <summary> = 6; The mouse will select a window on the screen.</summary>
    selectwindow = 6
    ''' <summary> = 7; The mouse will rotate the view.</summary>
    rotateview = 7
    ''' <summary> = 8; The mouse will shift the view without scaling.</summary>
    panview = 8
    ''' <summary> = 9; The mouse will shift the view and change scale.</summary>
    flyview = 9
    ''' <summary> = 10; The mouse will edit a selected object.</summary>
    edit = 10
    ''' <summary> = 11; The mouse will set the level.</summary>
    setlevel = 11
    ''' <summary> = 12; The mouse will paste the previously selected point file, deleted point file, or selected objects.</summary>
    pasteA = 12
    ''' <summary> = 13; The mouse will reverse the direction of the selected object.</summary>
    reverse = 13
    ''' <summary> = 14; The mouse will measure between two clicked points.</summary>
    measure = 14
    ''' <summary> = 15; The mouse will convert one or more lines to airways.</summary>
    convertLine = 15
    ''' <summary> = 16; The mouse will convert any object to another type of object.</summary>
    convertAny = 16
    ''' <summary> = 17; The mouse will monitor conditions at objects.</summary>
    monitor = 17
    ''' <summary> = 18; The mouse will select a mine section </summary>
    selectSection = 18
    ''' <summary> = 19; The mouse will add a refuge point </summary>
    placeRefuge = 19
    ''' <summary> = 20; The mouse will build a new room </summary>
    constructRoom = 20
    ''' <summary> = 21; The mouse will build a new orthogonal room</summary>
    constructRoomOrthogonal = 21
    ''' <summary> = 22; The mouse will build a new rectangular room </summary>
    constructRoomRectangular = 22
    ''' <summary> = 23; The mouse will change the state of a door </summary>
    openCloseDoor = 23
    ''' <summary> =24; The mouse will build semi-orthagonal room from already existing orthagonal room</summary>
    constructRoomSemiOrthogonal = 24
    ''' <summary>25; The mouse will convert an object to the nearest floor.</summary>
    convertFloor = 25
    ''' <summary>
    ''' = 26; the newest action, numbered one past convertFloor. Every member has an explicit value,
    ''' so a number that is saved or compared keeps its meaning. A new action should take the next
    ''' unused number rather than renumber the existing ones.
    ''' </summary>
    insertNode = 26
End Enum
''' <summary>This structure is used to store default dialog values.</summary>
Public Structure v_Defaults
    ''' <summary>
    ''' Default dialog width. A new v_Defaults holds 0 here until it is assigned. Because this is a
    ''' Structure, assigning it copies both fields, so editing a copy leaves the stored defaults
    ''' unchanged.
    ''' </summary>
    Public width As Single
    ''' <summary>
    ''' Default dialog height. Like width, it starts at 0 and is copied along with the rest of the
    ''' structure on assignment.
    ''' </summary>
    Public height As Single
End Structure
