' Holds the on/off switches for one airway and packs them into a single 64-bit Long for files and
' comparisons, then unpacks that number back into fields. Each Boolean takes one bit at a fixed
' shift count, ErrorBranch takes three bits from shift 8, BadFan takes two bits at shifts 11 and
' 12, and FlagSet rides in the sign bit. FlagReduceV4, FlagReduceV4_2 and FlagReduceV3 build the
' number, and ToStringFile writes the V4_2 form as text. ExpandFlags (reached through FromString1
' and FromString2) and FlagExpand rebuild the fields. Packing and unpacking must use identical
' shift counts, or a saved flag comes back as a different one.
Option Explicit On
Option Strict Off
Imports QualaTro

''' <summary>
''' holds the flag based information for each airway
''' </summary>
<Serializable()> Public Structure v_flag

    ''' <summary>
    ''' Apart from FlagSet, the number beside each field is its shift count in FlagReduceV4 and the
    ''' expand methods. Option Strict Off lets the masked Long results below be assigned straight to
    ''' these Booleans, with any nonzero result becoming True.
    ''' </summary>
    Public SquareBranch As Boolean                                  '0
    Public RoundBranch As Boolean                               '1
    Public FixQAdd As Boolean                                       '2
    Public FixQResist As Boolean                                    '3
    Public fixPressure As Boolean                                   '4
    Public SmokeBranch As Boolean                                   '5
    Public ServiceBranch As Boolean                                 '6
    Public FanBranch As Boolean                                     '7
    ''' <summary>
    ''' Packed into three bits, so only values 0 to 7 round-trip; a larger value would run into the
    ''' BadFan bits at shift 11 and above.
    ''' </summary>
    Public ErrorBranch As errorEnum                                 '8,9,10
    Public BadFan As typeFanCondition                               '11,12
    Public fixLength As Boolean                                    '13
    Public TagBranch As Boolean                                    '14
    Public FreshBranch As Boolean                                  '15
    Public ExhaustBranch As Boolean                                '16
    Public ShowDataBranch As Boolean                             '17
    Public surfaceEntryBranch As Boolean '18
    Public SurfaceExitBranch As Boolean                             '19
    Public SurfaceBranch As Boolean                                 '20
    Public FixDirection As Boolean                                  '21
    Public RemoteDisp As Boolean                                    '22
    Public AreaBranch As Boolean                                    '23
    Public selectionUser As Boolean                                 '24
    Public tempFlag As Boolean                                     '25
    Public FlagSet As Boolean                                      '26
    Public Deleted As Boolean                                      '27
    Public Simplified As Boolean                                  '28
    Public allowOpen As Boolean '29
    Public exclude As Boolean ' 30
    Public noEntry As Boolean '31
    Public noExit As Boolean '32
    Public duct As Boolean '33
    Public ductLeakage As Boolean '34
    Public selectionComputer As Boolean '35

    ''' <summary>
    ''' flashing through fixPower have no marker beside them, but they use shift counts 36 to 47 in
    ''' declaration order.
    ''' </summary>
    Public flashing As Boolean
    Public reverseAttempt As Boolean

    Public DensityAdjustedR As Boolean
    Public DensityAdjustK As Boolean

    Public enableOrifice As Boolean
    Public ignoreBBHforPressureCalc As Boolean
    Public ventFireActive As Boolean
    Public ventFireMonitor As Boolean
    Public PQLength As Boolean
    Public PQActive As Boolean
    Public rollback As Boolean
    Public fixPower As Boolean

    Public refuge As Boolean
    Public isPartOfDeadEnd As Boolean
    ''' <summary>
    ''' Friend, so it is visible only inside this assembly.
    ''' </summary>
    Friend freepoint As Boolean

    ''' <summary>
    ''' No reduce method here packs this field, so it does not survive a pack and unpack.
    ''' </summary>
    Public notValidToUseAsEscapeRoute As Boolean

    ''' <summary>
    ''' Defines if an airway can be open in auto close goaf, etc calculations.
    ''' </summary>
    Public Function fixQ() As Boolean
        Return (FixQAdd Or FixQResist)
    End Function


    ''' <summary>
    ''' Change the flags into an integer for writing to a file, etc
    ''' </summary>
    Public Function ToStringFile(ByVal header As Boolean, ByVal compareOnly As Boolean) As String
        ' The header row is the single column name "Data", whatever compareOnly is.
        If header Then
            Return "Data"
        End If

        If compareOnly Then
            ' Shifting left and then right by 32 keeps the low 32 bits and copies bit 31 upward,
            ' which drops FlagSet and every flag from shift 32 on. For example, with only noEntry
            ' and SquareBranch set, the packed value 2147483649 comes out as -2147483647.
            ' compareOnly also leaves out shifts 21 to 25 inside FlagReduceV4_2.
            Return ((FlagReduceV4_2(compareOnly) << 32) >> 32).ToString
        Else
            ' Without compareOnly the full V4_2 number is written, including the sign bit and
            ' shifts 48 and 49.
            Return FlagReduceV4_2().ToString
        End If
    End Function

    ''' <summary>
    ''' value And &amp;HFFFFFFFF keeps the low 32 bits where they are and clears the upper half, so a
    ''' sign-extended old value sets neither FlagSet nor any flag above shift 31; 3 stays 3.
    ''' </summary>
    Public Sub FromString1(ByVal value As Long)

        ' ExpandFlags sets every field on each call, so calling FromString2 after this one
        ' replaces the low flags rather than adding to them.
        ExpandFlags(value And &HFFFFFFFFL) 'these are the flags up to 32 bits since it was an integer

    End Sub
    Public Sub FromString2(ByVal value As Long)
        ' Shifting right and then left by 32 clears the low 32 bits but keeps the sign. Only
        ' FlagSet and the flags from shift 32 up come through, and every lower flag is reset to
        ' False.
        ExpandFlags((value >> 32) << 32)

    End Sub
    Private Sub ExpandFlags(ByVal a As Long)
        ' FlagSet is decided by the sign alone; the sign bit is then cleared so it cannot be read
        ' as any other flag.
        FlagSet = a < 0 'must be a negative number for this do occur
        If a < 0 Then
            FlagSet = True
            a = a And Int64.MaxValue
        End If
        ' Each And keeps one bit of the Long; under Option Strict Off a nonzero result becomes
        ' True and zero becomes False.
        SquareBranch = (1 << 0) And a
        RoundBranch = (1 << 1) And a
        FixQAdd = (1 << 2) And a
        FixQResist = (1 << 3) And a
        fixPressure = (1 << 4) And a
        SmokeBranch = (1 << 5) And a
        ServiceBranch = (1 << 6) And a
        FanBranch = (1 << 7) And a
        ' The three masked bits are shifted down and ORed into a value from 0 to 7; for example,
        ' bits 8 and 9 set give 1 Or 2 = 3.
        ErrorBranch = (((1 << 10) And a) >> 8) Or (((1 << 9) And a) >> 8) Or (((1 << 8) And a) >> 8)
        ' BadFan restarts from the enum's zero value and gains Reversing or SelfClosing only for
        ' set bits, so no earlier condition carries over.
        BadFan = New typeFanCondition
        If (1 << 11) And a Then
            BadFan = BadFan Or typeFanCondition.Reversing
        End If
        If (1 << 12) And a Then
            BadFan = BadFan Or typeFanCondition.SelfClosing
        End If


        fixLength = (1 << 13) And a
        TagBranch = (1 << 14) And a
        FreshBranch = (1 << 15) And a
        ExhaustBranch = (1 << 16) And a
        ShowDataBranch = (1 << 17) And a
        surfaceEntryBranch = (1 << 18) And a
        SurfaceExitBranch = (1 << 19) And a
        SurfaceBranch = (1 << 20) And a
        FixDirection = (1 << 21) And a
        RemoteDisp = (1 << 22) And a
        AreaBranch = (1 << 23) And a
        selectionUser = (1 << 24) And a
        tempFlag = (1 << 25) And a
        ' Shift 26 is skipped, so nothing is read from it here.
        Deleted = (1 << 27) And a
        Simplified = (1 << 28) And a
        allowOpen = (1 << 29) And a
        exclude = (1 << 30) And a
        ' From shift 31 on, the literal is the Long 1L. An Integer 1 << 31 would be negative and,
        ' once widened to Long, would also test every bit above 31.
        noEntry = (1L << 31) And a
        noExit = (1L << 32) And a
        duct = (1L << 33) And a
        ductLeakage = (1L << 34) And a
        selectionComputer = (1L << 35) And a

        flashing = (1L << 36) And a
        reverseAttempt = (1L << 37) And a

        DensityAdjustedR = (1L << 38) And a
        DensityAdjustK = (1L << 39) And a

        enableOrifice = (1L << 40) And a
        ignoreBBHforPressureCalc = (1L << 41) And a
        ventFireActive = (1L << 42) And a
        ventFireMonitor = (1L << 43) And a
        PQLength = (1L << 44) And a
        PQActive = (1L << 45) And a
        rollback = (1L << 46) And a
        fixPower = (1L << 47) And a

    End Sub
    ''' <summary>
    ''' expand the flags into a string
    ''' </summary>
    Public Sub FlagExpand(ByVal Bit As Long)
        ' 1L << 63 is Int64.MinValue, so the And is nonzero exactly when Bit is negative. This
        ' method therefore decodes every input the same way ExpandFlags does, and the two must
        ' change together.
        FlagSet = (1L << 63) And Bit
        'Get rid of sign bit
        Bit = Bit And Int64.MaxValue
        ' Reads the same shift counts as ExpandFlags; FlagSet is the sign bit, shift 63, read above.
        SquareBranch = (1 << 0) And Bit
        RoundBranch = (1 << 1) And Bit
        FixQAdd = (1 << 2) And Bit
        FixQResist = (1 << 3) And Bit
        fixPressure = (1 << 4) And Bit
        SmokeBranch = (1 << 5) And Bit
        ServiceBranch = (1 << 6) And Bit
        FanBranch = (1 << 7) And Bit
        ErrorBranch = (((1 << 10) And Bit) >> 8) Or (((1 << 9) And Bit) >> 8) Or (((1 << 8) And Bit) >> 8)
        BadFan = New typeFanCondition
        If (1 << 11) And Bit Then
            BadFan = BadFan Or typeFanCondition.Reversing
        End If
        If (1 << 12) And Bit Then
            BadFan = BadFan Or typeFanCondition.SelfClosing
        End If


        fixLength = (1 << 13) And Bit
        TagBranch = (1 << 14) And Bit
        FreshBranch = (1 << 15) And Bit
        ExhaustBranch = (1 << 16) And Bit
        ShowDataBranch = (1 << 17) And Bit
        surfaceEntryBranch = (1 << 18) And Bit
        SurfaceExitBranch = (1 << 19) And Bit
        SurfaceBranch = (1 << 20) And Bit
        FixDirection = (1 << 21) And Bit
        RemoteDisp = (1 << 22) And Bit
        AreaBranch = (1 << 23) And Bit
        selectionUser = (1 << 24) And Bit
        tempFlag = (1 << 25) And Bit
        Deleted = (1 << 27) And Bit
        Simplified = (1 << 28) And Bit
        allowOpen = (1 << 29) And Bit
        exclude = (1 << 30) And Bit
        noEntry = (1L << 31) And Bit
        noExit = (1L << 32) And Bit
        duct = (1L << 33) And Bit
        ductLeakage = (1L << 34) And Bit
        selectionComputer = (1L << 35) And Bit

        flashing = (1L << 36) And Bit
        reverseAttempt = (1L << 37) And Bit

        DensityAdjustedR = (1L << 38) And Bit
        DensityAdjustK = (1L << 39) And Bit

        enableOrifice = (1L << 40) And Bit
        ignoreBBHforPressureCalc = (1L << 41) And Bit
        ventFireActive = (1L << 42) And Bit
        ventFireMonitor = (1L << 43) And Bit
        PQLength = (1L << 44) And Bit
        PQActive = (1L << 45) And Bit
        rollback = (1L << 46) And Bit
        fixPower = (1L << 47) And Bit

    End Sub

    ''' <summary>
    ''' Let me tell you this guid and the other one have to stay in sync. Or you just won't load the file.
    ''' </summary>
    Public Function FlagReduceV4(Optional ByVal compareOnly As Boolean = False) As Long
        Dim r As Long
        If SquareBranch Then
            r = r Or (1 << 0)
        End If
        If RoundBranch Then
            r = r Or (1 << 1)
        End If
        If FixQAdd Then
            r = r Or (1 << 2)
        End If
        If FixQResist Then
            r = r Or (1 << 3)
        End If
        If fixPressure Then
            r = r Or (1 << 4)
        End If
        If SmokeBranch Then
            r = r Or (1 << 5)
        End If
        If ServiceBranch Then
            r = r Or (1 << 6)
        End If
        If FanBranch Then
            r = r Or (1 << 7)
        End If
        ' VB shifts bind tighter than Or, so this ORs in ErrorBranch moved up to shifts 8 to 10; a
        ' zero ErrorBranch adds nothing.
        r = r Or ErrorBranch << 8
        ' Under Option Strict Off the masked enum converts to True when nonzero, so each fan
        ' condition adds its own bit independently.
        If BadFan And typeFanCondition.Reversing Then
            r = r Or (1 << 11)
        End If
        If BadFan And typeFanCondition.SelfClosing Then
            r = r Or (1 << 12)
        End If

        If fixLength Then
            r = r Or (1 << 13)
        End If
        If TagBranch Then
            r = r Or (1 << 14)
        End If
        If FreshBranch Then
            r = r Or (1 << 15)
        End If
        If ExhaustBranch Then
            r = r Or (1 << 16)
        End If
        If ShowDataBranch Then
            r = r Or (1 << 17)
        End If
        If surfaceEntryBranch Then
            r = r Or (1 << 18)
        End If
        If SurfaceExitBranch Then
            r = r Or (1 << 19)
        End If
        If SurfaceBranch Then
            r = r Or (1 << 20)
        End If
        ' compareOnly leaves out FixDirection, RemoteDisp, AreaBranch, selectionUser and tempFlag
        ' (shifts 21 to 25). Two airways that differ only in these flags therefore pack to the
        ' same compare value.
        If FixDirection AndAlso Not compareOnly Then
            r = r Or (1 << 21)
        End If
        If RemoteDisp AndAlso Not compareOnly Then
            r = r Or (1 << 22)
        End If
        If AreaBranch AndAlso Not compareOnly Then
            r = r Or (1 << 23)
        End If
        If selectionUser AndAlso Not compareOnly Then
            r = r Or (1 << 24)
        End If
        If tempFlag AndAlso Not compareOnly Then
            r = r Or (1 << 25)
        End If
        ' FlagSet uses the sign bit, shift count 63, not the 26 noted beside its field.
        If FlagSet Then
            r = r Or (1L << 63)
        End If
        ' Shift 26 stays clear in this method; packing continues at 27.
        If Deleted Then
            r = r Or (1 << 27)
        End If
        If Simplified Then
            r = r Or (1 << 28)
        End If

        If allowOpen Then
            r = r Or (1 << 29)
        End If

        If exclude Then
            r = r Or (1 << 30)
        End If

        If noEntry Then
            ' The 1L literal keeps this bit inside a Long, whereas an Integer 1 << 31 is negative
            ' and would set bits 31 to 63 when ORed into r.
            r = r Or (1L << 31)
        End If

        If noExit Then
            r = r Or (1L << 32)
        End If

        If duct Then
            r = r Or (1L << 33)
        End If

        If ductLeakage Then
            r = r Or (1L << 34)
        End If

        If selectionComputer Then
            r = r Or (1L << 35)
        End If

        If flashing Then
            r = r Or (1L << 36)
        End If

        If reverseAttempt Then
            r = r Or (1L << 37)
        End If

        If DensityAdjustedR Then
            r = r Or (1L << 38)
        End If

        If DensityAdjustK Then
            r = r Or (1L << 39)
        End If

        If enableOrifice Then
            r = r Or (1L << 40)
        End If

        If ignoreBBHforPressureCalc Then
            r = r Or (1L << 41)
        End If

        If ventFireActive Then
            r = r Or (1L << 42)
        End If

        If ventFireMonitor Then
            r = r Or (1L << 43)
        End If

        If PQLength Then
            r = r Or (1L << 44)
        End If

        If PQActive Then
            r = r Or (1L << 45)
        End If

        If rollback Then
            r = r Or (1L << 46)
        End If

        If fixPower Then
            r = r Or (1L << 47)
        End If

        ' Matches ExpandFlags bit for bit. The value decodes back to the same fields, except
        ' notValidToUseAsEscapeRoute and freepoint, which are not packed here.
        Return r

    End Function

    ''' <summary>
    ''' Let me tell you this guid and the other one have to stay in sync. Or you just won't load the file.
    ''' </summary>
    Public Function FlagReduceV4_2(Optional ByVal compareOnly As Boolean = False) As Long
        ' Same layout as FlagReduceV4 up to shift 47; the bits at shifts 48 and 49 are the only
        ' difference.
        Dim r As Long
        If SquareBranch Then
            r = r Or (1 << 0)
        End If
        If RoundBranch Then
            r = r Or (1 << 1)
        End If
        If FixQAdd Then
            r = r Or (1 << 2)
        End If
        If FixQResist Then
            r = r Or (1 << 3)
        End If
        If fixPressure Then
            r = r Or (1 << 4)
        End If
        If SmokeBranch Then
            r = r Or (1 << 5)
        End If
        If ServiceBranch Then
            r = r Or (1 << 6)
        End If
        If FanBranch Then
            r = r Or (1 << 7)
        End If
        r = r Or ErrorBranch << 8
        If BadFan And typeFanCondition.Reversing Then
            r = r Or (1 << 11)
        End If
        If BadFan And typeFanCondition.SelfClosing Then
            r = r Or (1 << 12)
        End If

        If fixLength Then
            r = r Or (1 << 13)
        End If
        If TagBranch Then
            r = r Or (1 << 14)
        End If
        If FreshBranch Then
            r = r Or (1 << 15)
        End If
        If ExhaustBranch Then
            r = r Or (1 << 16)
        End If
        If ShowDataBranch Then
            r = r Or (1 << 17)
        End If
        If surfaceEntryBranch Then
            r = r Or (1 << 18)
        End If
        If SurfaceExitBranch Then
            r = r Or (1 << 19)
        End If
        If SurfaceBranch Then
            r = r Or (1 << 20)
        End If
        If FixDirection AndAlso Not compareOnly Then
            r = r Or (1 << 21)
        End If
        If RemoteDisp AndAlso Not compareOnly Then
            r = r Or (1 << 22)
        End If
        If AreaBranch AndAlso Not compareOnly Then
            r = r Or (1 << 23)
        End If
        If selectionUser AndAlso Not compareOnly Then
            r = r Or (1 << 24)
        End If
        If tempFlag AndAlso Not compareOnly Then
            r = r Or (1 << 25)
        End If
        If FlagSet Then
            r = r Or (1L << 63)
        End If
        If Deleted Then
            r = r Or (1 << 27)
        End If
        If Simplified Then
            r = r Or (1 << 28)
        End If

        If allowOpen Then
            r = r Or (1 << 29)
        End If

        If exclude Then
            r = r Or (1 << 30)
        End If

        If noEntry Then
            r = r Or (1L << 31)
        End If

        If noExit Then
            r = r Or (1L << 32)
        End If

        If duct Then
            r = r Or (1L << 33)
        End If

        If ductLeakage Then
            r = r Or (1L << 34)
        End If

        If selectionComputer Then
            r = r Or (1L << 35)
        End If

        If flashing Then
            r = r Or (1L << 36)
        End If

        If reverseAttempt Then
            r = r Or (1L << 37)
        End If

        If DensityAdjustedR Then
            r = r Or (1L << 38)
        End If

        If DensityAdjustK Then
            r = r Or (1L << 39)
        End If

        If enableOrifice Then
            r = r Or (1L << 40)
        End If

        If ignoreBBHforPressureCalc Then
            r = r Or (1L << 41)
        End If

        If ventFireActive Then
            r = r Or (1L << 42)
        End If

        If ventFireMonitor Then
            r = r Or (1L << 43)
        End If

        If PQLength Then
            r = r Or (1L << 44)
        End If

        If PQActive Then
            r = r Or (1L << 45)
        End If

        If rollback Then
            r = r Or (1L << 46)
        End If

        If fixPower Then
            r = r Or (1L << 47)
        End If

        ' exclude is written a second time here, at shift 48, in addition to shift 30 above;
        ' decoding reads shift 30.
        If exclude Then
            r = r Or (1L << 48)
        End If

        ' Only this method packs freepoint, and ExpandFlags and FlagExpand stop at shift 47.
        If freepoint Then
            r = r Or (1L << 49)
        End If


        Return r

    End Function

    ''' <summary>
    ''' A shorter layout: BadFan and every field from allowOpen on are not packed, shifts 21 to 25
    ''' are always included, and fixPower goes to shift 26. Because ExpandFlags and FlagExpand read
    ''' fixPower at shift 47, they do not restore fixPower from this number.
    ''' </summary>
    Public Function FlagReduceV3() As Long
        Dim r As Long
        If SquareBranch Then
            r = r Or (1 << 0)
        End If
        If RoundBranch Then
            r = r Or (1 << 1)
        End If
        If FixQAdd Then
            r = r Or (1 << 2)
        End If
        If FixQResist Then
            r = r Or (1 << 3)
        End If
        If fixPressure Then
            r = r Or (1 << 4)
        End If
        If SmokeBranch Then
            r = r Or (1 << 5)
        End If
        If ServiceBranch Then
            r = r Or (1 << 6)
        End If
        If FanBranch Then
            r = r Or (1 << 7)
        End If
        r = r Or ErrorBranch << 8

        If fixLength Then
            r = r Or (1 << 13)
        End If
        If TagBranch Then
            r = r Or (1 << 14)
        End If
        If FreshBranch Then
            r = r Or (1 << 15)
        End If
        If ExhaustBranch Then
            r = r Or (1 << 16)
        End If
        If ShowDataBranch Then
            r = r Or (1 << 17)
        End If
        If surfaceEntryBranch Then
            r = r Or (1 << 18)
        End If
        If SurfaceExitBranch Then
            r = r Or (1 << 19)
        End If
        If SurfaceBranch Then
            r = r Or (1 << 20)
        End If
        If FixDirection Then
            r = r Or (1 << 21)
        End If
        If RemoteDisp Then
            r = r Or (1 << 22)
        End If
        If AreaBranch Then
            r = r Or (1 << 23)
        End If
        If selectionUser Then
            r = r Or (1 << 24)
        End If
        If tempFlag Then
            r = r Or (1 << 25)
        End If
        ' Here shift 26 holds fixPower, the shift that FlagReduceV4 leaves empty.
        If fixPower Then
            r = r Or (1 << 26)
        End If
        If FlagSet Then
            r = r Or (1L << 63)
        End If
        If Deleted Then
            r = r Or (1 << 27)
        End If
        If Simplified Then
            r = r Or (1 << 28)
        End If
        Return r

    End Function

End Structure
