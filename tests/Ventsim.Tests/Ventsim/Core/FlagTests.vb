Imports QualaTro
Imports Xunit

Namespace Core
    ''' <summary>An airway's flags packed into one number and unpacked.</summary>
    Public Class FlagTests

        <Fact>
        Public Sub FlagsPackAndUnpack()
            Dim f As New v_flag With {.FanBranch = True, .ErrorBranch = CType(5, errorEnum), .noExit = True,
                                      .ductLeakage = True, .fixPower = True, .FixDirection = True}
            f.BadFan = typeFanCondition.SelfClosing
            Dim packed As Long = f.FlagReduceV4()
            Assert.Equal((1L << 7) Or (5L << 8) Or (1L << 12) Or (1L << 21) Or (1L << 32) Or (1L << 34) Or (1L << 47), packed)
            Dim back As New v_flag
            back.FlagExpand(packed)
            Assert.True(back.FanBranch And back.noExit And back.ductLeakage And back.fixPower And back.FixDirection)
            Assert.False(back.SquareBranch Or back.RoundBranch Or back.noEntry)
            Assert.Equal(5, CInt(back.ErrorBranch))
            Assert.Equal(typeFanCondition.SelfClosing, back.BadFan)
        End Sub

        ' FlagSet is the sign bit: every reducer writes it there and both readers give it back.
        <Fact>
        Public Sub FlagSetRoundTripsAsTheSignBit()
            Dim f As New v_flag With {.FlagSet = True, .noExit = True}
            Dim back As New v_flag
            back.FromString2(f.FlagReduceV4_2())
            Assert.True(back.FlagSet And back.noExit)
            Assert.False(back.exclude)
            back = New v_flag
            back.FlagExpand(f.FlagReduceV4())
            Assert.True(back.FlagSet And back.noExit)
            Assert.False(back.exclude)
            back = New v_flag
            back.FlagExpand(f.FlagReduceV3())
            Assert.True(back.FlagSet)
            Assert.False(back.exclude)
        End Sub

        ' FlagExpand reads a negative value bit by bit, FlagSet from the sign bit.
        <Fact>
        Public Sub FlagExpandOfANegativeValueKeepsEachFlag()
            Dim back As New v_flag
            back.FlagExpand(Long.MinValue Or 1L Or (1L << 32))
            Assert.True(back.FlagSet And back.SquareBranch And back.noExit)
            Assert.False(back.RoundBranch Or back.exclude Or back.fixPower)
        End Sub

        ' FromString1 reads an old 32-bit value: its bits are the flags at shift counts 0 to 31, and a
        ' set bit 31 comes sign-extended, as ToStringFile's compareOnly form writes it.
        <Fact>
        Public Sub FromString1ReadsAnOld32BitValueInPlace()
            Dim f As New v_flag With {.SquareBranch = True, .FixQAdd = True, .noEntry = True}
            Dim old As Long = CLng(f.ToStringFile(False, True))
            Assert.True(old < 0)
            Dim back As New v_flag
            back.FromString1(old)
            Assert.True(back.SquareBranch And back.FixQAdd And back.noEntry)
            Assert.False(back.noExit Or back.FlagSet Or back.RoundBranch Or back.ductLeakage Or back.fixPower)
        End Sub

        <Fact>
        Public Sub CompareOnlyLeavesOutDirectionAndSelection()
            Dim f As New v_flag With {.FixDirection = True, .selectionUser = True, .Deleted = True}
            Assert.Equal((1L << 27).ToString, f.ToStringFile(False, True))
            Assert.Equal(((1L << 21) Or (1L << 24) Or (1L << 27)).ToString, f.ToStringFile(False, False))
            Assert.Equal("Data", f.ToStringFile(True, False))
        End Sub
    End Class
End Namespace
