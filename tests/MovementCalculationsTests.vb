Imports System.Reflection
Imports Xunit

Public Class MovementCalculationsTests

    ''' <summary>
    ''' Every ratio, times its phase's span of right hind leg A, gives its part's change between the
    ''' neighbouring columns of its angle table (from 0 in phase 1); a ratio under Math.Abs gives
    ''' the change in size only.
    ''' </summary>
    <Fact>
    Public Sub EachShiftTimesItsPhaseSpanIsItsPartsChange()
        Dim spans As Double() = {RhtHindLeg_A_Angles(0), Phase2Shift, Phase3Shift, Phase4Shift, Phase5Shift}
        Dim fields = GetType(MovementCalculations).GetFields(BindingFlags.Public Or BindingFlags.Static)
        Dim checkedRatios = 0
        For Each ratio In fields.Where(Function(f) f.Name Like "*Shift#")
            Dim phase = CInt(ratio.Name.Substring(ratio.Name.Length - 1))
            Dim table = CType(fields.Single(Function(f) f.Name = ratio.Name.Substring(0, ratio.Name.Length - 6) & "Angles").GetValue(Nothing), Integer())
            Dim change As Double = table(phase - 1) - If(phase = 1, 0, table(phase - 2))
            Dim moved = CDbl(ratio.GetValue(Nothing)) * spans(phase - 1)
            Assert.True(Math.Abs(moved - change) < 0.000000001 OrElse Math.Abs(moved - Math.Abs(change)) < 0.000000001,
                        $"{ratio.Name}: {moved} for a change of {change}")
            checkedRatios += 1
        Next
        Assert.Equal(68, checkedRatios)
    End Sub

End Class
