''' <summary>
''' Holds five keyframe angles for each joint and paw of four legs, and derives how many degrees
''' each part turns per degree of right hind leg A in each of five phases. Every value is a Public
''' module field, and the fields are initialized in declaration order before first use. The arrays
''' must therefore come before the ratios, and each PhaseNShift before the ratios that divide by it.
''' Phase 1 divides entry 0 by right hind leg A's entry 0. Phases 2 to 5 divide a part's change
''' between neighbouring entries by the driver's change over the same step. Some ratios wrap
''' Math.Abs and lose their sign; the rest keep it.
''' </summary>
Module MovementCalculations
    'I store the angle offsets of the legs relative to right hind leg A angle here:
    Public RhtHindLeg_A_Angles() As Integer = New Integer() {4, 8, 14, -4, -14}
    ''' <summary>
    ''' Every array must keep at least five entries, because the ratios read indices 0 to 4
    ''' directly. A shorter array throws during module initialization.
    ''' </summary>
    Public RhtHindLeg_B_Angles() As Integer = New Integer() {4, 8, 14, 20, -10}
    Public RhtHindLeg_C_Angles() As Integer = New Integer() {-4, -10, -31, -42, 4}
    Public RhtHindLegPawAngles() As Integer = New Integer() {-4, 2, 3, 22, 20}
    Public LeftHindLeg_A_Angles() As Integer = New Integer() {-14, -12, -9, -5, 4}
    Public LeftHindLeg_B_Angles() As Integer = New Integer() {-10, -14, -20, -10, 4}
    Public LeftHindLeg_C_Angles() As Integer = New Integer() {4, 9, 21, 12, -4}
    Public LeftHindLegPawAngles() As Integer = New Integer() {20, 22, 8, 3, -4}
    Public RhtForeLeg_A_Angles() As Integer = New Integer() {3, 4, 5, 9, 6}
    Public RhtForeLeg_B_Angles() As Integer = New Integer() {2, 9, 13, 15, -41}
    ''' <summary>
    ''' The two leading zeros are what let RhtForeLeg_C_Shift4 use entry 3 alone as the phase 4
    ''' change.
    ''' </summary>
    Public RhtForeLeg_C_Angles() As Integer = New Integer() {0, 0, 0, 18, 68}
    Public RhtForeLegPawAngles() As Integer = New Integer() {-5, -13, -18, -25, -31}
    Public LeftForeLeg_A_Angles() As Integer = New Integer() {6, 9, 1, -8, 3}
    Public LeftForeLeg_B_Angles() As Integer = New Integer() {-41, -60, -46, -8, 2}
    Public LeftForeLeg_C_Angles() As Integer = New Integer() {68, 66, 55, 0, 0}
    Public LeftForeLegPawAngles() As Integer = New Integer() {-31, -16, -8, 29, -5}

    ''' <summary>
    ''' Phase 1 ratio: this part's starting angle per degree of right hind leg A. With Math.Abs,
    ''' |-14 / 4| = 3.5. If RhtHindLeg_A_Angles(0) were 0, the division would give Infinity or NaN
    ''' instead of throwing.
    ''' </summary>
    Public LeftHindLeg_A_Shift1 As Double = Math.Abs(LeftHindLeg_A_Angles(0) / RhtHindLeg_A_Angles(0))
    ''' <summary>
    ''' |-10 / 4| = 2.5.
    ''' </summary>
    Public LeftHindLeg_B_Shift1 As Double = Math.Abs(LeftHindLeg_B_Angles(0) / RhtHindLeg_A_Angles(0))
    ''' <summary>
    ''' No Math.Abs here, so the sign is kept: 4 / 4 = 1. The extra parentheses around the divisor
    ''' change nothing.
    ''' </summary>
    Public LeftHindLeg_C_Shift1 As Double = LeftHindLeg_C_Angles(0) / (RhtHindLeg_A_Angles(0))
    ''' <summary>
    ''' 20 / 4 = 5.
    ''' </summary>
    Public LeftHindLegPawShift1 As Double = LeftHindLegPawAngles(0) / (RhtHindLeg_A_Angles(0))
    ''' <summary>
    ''' "/" on two Integers gives a Double, so 3 / 4 = 0.75 rather than 0.
    ''' </summary>
    Public RhtForeLeg_A_Shift1 As Double = RhtForeLeg_A_Angles(0) / RhtHindLeg_A_Angles(0)
    Public RhtForeLeg_B_Shift1 As Double = RhtForeLeg_B_Angles(0) / RhtHindLeg_A_Angles(0)
    ''' <summary>
    ''' |-5 / 4| = 1.25.
    ''' </summary>
    Public RhtForeLegPawShift1 As Double = Math.Abs(RhtForeLegPawAngles(0) / RhtHindLeg_A_Angles(0))
    Public LeftForeLeg_A_Shift1 As Double = LeftForeLeg_A_Angles(0) / (RhtHindLeg_A_Angles(0))
    ''' <summary>
    ''' |-41 / 4| = 10.25.
    ''' </summary>
    Public LeftForeLeg_B_Shift1 As Double = Math.Abs(LeftForeLeg_B_Angles(0) / (RhtHindLeg_A_Angles(0)))
    ''' <summary>
    ''' 68 / 4 = 17. This is the largest phase 1 ratio.
    ''' </summary>
    Public LeftForeLeg_C_Shift1 As Double = LeftForeLeg_C_Angles(0) / (RhtHindLeg_A_Angles(0))
    ''' <summary>
    ''' |-31 / 4| = 7.75.
    ''' </summary>
    Public LeftForeLegPawShift1 As Double = Math.Abs(LeftForeLegPawAngles(0) / (RhtHindLeg_A_Angles(0)))

    ''' <summary>
    ''' 8 - 4 = 4 degrees of right hind leg A in phase 2. Every Shift2 below divides by this, so it
    ''' must stay declared above them. Declared later, it would still be 0 when they run, and they
    ''' would silently become Infinity or NaN.
    ''' </summary>
    Public Phase2Shift As Double = (RhtHindLeg_A_Angles(1) - (RhtHindLeg_A_Angles(0)))
    ''' <summary>
    ''' Integer / Integer with "/" yields a Double in VB, so fractional ratios survive. (8 - 4) / 4
    ''' = 1.
    ''' </summary>
    Public RhtHindLeg_B_Shift2 As Double = ((RhtHindLeg_B_Angles(1) - (RhtHindLeg_B_Angles(0))) / Phase2Shift)
    ''' <summary>
    ''' Math.Abs keeps only the size of the turn, so this is never negative: |-10 - (-4)| / 4 = 1.5.
    ''' Fields without Math.Abs keep their sign, for example (9 - 2) / 4 = 1.75 for
    ''' RhtForeLeg_B_Shift2.
    ''' </summary>
    Public RhtHindLeg_C_Shift2 As Double = Math.Abs(RhtHindLeg_C_Angles(1) - (RhtHindLeg_C_Angles(0))) / Phase2Shift
    ''' <summary>
    ''' (2 - (-4)) / 4 = 1.5.
    ''' </summary>
    Public RhtHindLegPawShift2 As Double = ((RhtHindLegPawAngles(1) - (RhtHindLegPawAngles(0))) / Phase2Shift)
    ''' <summary>
    ''' (-12 - (-14)) / 4 = 0.5.
    ''' </summary>
    Public LeftHindLeg_A_Shift2 As Double = ((LeftHindLeg_A_Angles(1) - (LeftHindLeg_A_Angles(0))) / Phase2Shift)
    ''' <summary>
    ''' |-14 - (-10)| / 4 = 1, although the angle actually decreases.
    ''' </summary>
    Public LeftHindLeg_B_Shift2 As Double = Math.Abs(LeftHindLeg_B_Angles(1) - (LeftHindLeg_B_Angles(0))) / Phase2Shift
    Public LeftHindLeg_C_Shift2 As Double = ((LeftHindLeg_C_Angles(1) - (LeftHindLeg_C_Angles(0))) / Phase2Shift)
    ''' <summary>
    ''' (22 - 20) / 4 = 0.5.
    ''' </summary>
    Public LeftHindLegPawShift2 As Double = ((LeftHindLegPawAngles(1) - (LeftHindLegPawAngles(0))) / Phase2Shift)
    Public RhtForeLeg_A_Shift2 As Double = ((RhtForeLeg_A_Angles(1) - (RhtForeLeg_A_Angles(0))) / Phase2Shift)
    Public RhtForeLeg_B_Shift2 As Double = ((RhtForeLeg_B_Angles(1) - (RhtForeLeg_B_Angles(0))) / Phase2Shift)
    ''' <summary>
    ''' |-13 - (-5)| / 4 = 2.
    ''' </summary>
    Public RhtForeLegPawShift2 As Double = Math.Abs(RhtForeLegPawAngles(1) - (RhtForeLegPawAngles(0))) / Phase2Shift
    Public LeftForeLeg_A_Shift2 As Double = ((LeftForeLeg_A_Angles(1) - (LeftForeLeg_A_Angles(0))) / Phase2Shift)
    ''' <summary>
    ''' |-60 - (-41)| / 4 = 4.75.
    ''' </summary>
    Public LeftForeLeg_B_Shift2 As Double = Math.Abs(LeftForeLeg_B_Angles(1) - (LeftForeLeg_B_Angles(0))) / Phase2Shift
    ''' <summary>
    ''' The angle falls from 68 to 66, but Math.Abs gives +0.5.
    ''' </summary>
    Public LeftForeLeg_C_Shift2 As Double = Math.Abs(LeftForeLeg_C_Angles(1) - (LeftForeLeg_C_Angles(0))) / Phase2Shift
    ''' <summary>
    ''' (-16 - (-31)) / 4 = 3.75.
    ''' </summary>
    Public LeftForeLegPawShift2 As Double = ((LeftForeLegPawAngles(1) - (LeftForeLegPawAngles(0))) / Phase2Shift)

    ''' <summary>
    ''' 14 - 8 = 6 degrees in phase 3. Two equal neighbouring values in RhtHindLeg_A_Angles would
    ''' make this 0.
    ''' </summary>
    Public Phase3Shift As Double = (RhtHindLeg_A_Angles(2) - (RhtHindLeg_A_Angles(1)))
    Public RhtHindLeg_B_Shift3 As Double = ((RhtHindLeg_B_Angles(2) - (RhtHindLeg_B_Angles(1))) / Phase3Shift)
    ''' <summary>
    ''' |-31 - (-10)| / 6 = 3.5.
    ''' </summary>
    Public RhtHindLeg_C_Shift3 As Double = Math.Abs(RhtHindLeg_C_Angles(2) - (RhtHindLeg_C_Angles(1))) / Phase3Shift
    ''' <summary>
    ''' (3 - 2) / 6 ≈ 0.167. The Double keeps the fraction.
    ''' </summary>
    Public RhtHindLegPawShift3 As Double = ((RhtHindLegPawAngles(2) - (RhtHindLegPawAngles(1))) / Phase3Shift)
    Public LeftHindLeg_A_Shift3 As Double = ((LeftHindLeg_A_Angles(2) - (LeftHindLeg_A_Angles(1))) / Phase3Shift)
    Public LeftHindLeg_B_Shift3 As Double = Math.Abs(LeftHindLeg_B_Angles(2) - (LeftHindLeg_B_Angles(1))) / Phase3Shift
    ''' <summary>
    ''' (21 - 9) / 6 = 2.
    ''' </summary>
    Public LeftHindLeg_C_Shift3 As Double = ((LeftHindLeg_C_Angles(2) - (LeftHindLeg_C_Angles(1))) / Phase3Shift)
    ''' <summary>
    ''' |8 - 22| / 6 ≈ 2.333.
    ''' </summary>
    Public LeftHindLegPawShift3 As Double = Math.Abs(LeftHindLegPawAngles(2) - (LeftHindLegPawAngles(1))) / Phase3Shift
    Public RhtForeLeg_A_Shift3 As Double = ((RhtForeLeg_A_Angles(2) - (RhtForeLeg_A_Angles(1))) / Phase3Shift)
    Public RhtForeLeg_B_Shift3 As Double = ((RhtForeLeg_B_Angles(2) - (RhtForeLeg_B_Angles(1))) / Phase3Shift)
    Public RhtForeLegPawShift3 As Double = Math.Abs(RhtForeLegPawAngles(2) - (RhtForeLegPawAngles(1))) / Phase3Shift
    ''' <summary>
    ''' |1 - 9| / 6 ≈ 1.333, positive although the angle falls.
    ''' </summary>
    Public LeftForeLeg_A_Shift3 As Double = Math.Abs(LeftForeLeg_A_Angles(2) - (LeftForeLeg_A_Angles(1))) / Phase3Shift
    ''' <summary>
    ''' (-46 - (-60)) / 6 ≈ 2.333.
    ''' </summary>
    Public LeftForeLeg_B_Shift3 As Double = ((LeftForeLeg_B_Angles(2) - (LeftForeLeg_B_Angles(1))) / Phase3Shift)
    ''' <summary>
    ''' |55 - 66| / 6 ≈ 1.833.
    ''' </summary>
    Public LeftForeLeg_C_Shift3 As Double = Math.Abs(LeftForeLeg_C_Angles(2) - (LeftForeLeg_C_Angles(1))) / Phase3Shift
    Public LeftForeLegPawShift3 As Double = ((LeftForeLegPawAngles(2) - (LeftForeLegPawAngles(1))) / Phase3Shift)

    ''' <summary>
    ''' Right hind leg A swings back here: -4 - 14 = -18, stored as 18. The ratios below therefore
    ''' carry only their own sign, for example (20 - 14) / 18 ≈ 0.333.
    ''' </summary>
    Public Phase4Shift As Double = Math.Abs((RhtHindLeg_A_Angles(3) - (RhtHindLeg_A_Angles(2))))
    Public RhtHindLeg_B_Shift4 As Double = ((RhtHindLeg_B_Angles(3) - (RhtHindLeg_B_Angles(2))) / Phase4Shift)
    ''' <summary>
    ''' |-42 - (-31)| / 18 ≈ 0.611.
    ''' </summary>
    Public RhtHindLeg_C_Shift4 As Double = Math.Abs(RhtHindLeg_C_Angles(3) - (RhtHindLeg_C_Angles(2))) / Phase4Shift
    ''' <summary>
    ''' (22 - 3) / 18 ≈ 1.056.
    ''' </summary>
    Public RhtHindLegPawShift4 As Double = ((RhtHindLegPawAngles(3) - (RhtHindLegPawAngles(2))) / Phase4Shift)
    Public LeftHindLeg_A_Shift4 As Double = ((LeftHindLeg_A_Angles(3) - (LeftHindLeg_A_Angles(2))) / Phase4Shift)
    ''' <summary>
    ''' (-10 - (-20)) / 18 ≈ 0.556.
    ''' </summary>
    Public LeftHindLeg_B_Shift4 As Double = ((LeftHindLeg_B_Angles(3) - (LeftHindLeg_B_Angles(2))) / Phase4Shift)
    Public LeftHindLeg_C_Shift4 As Double = Math.Abs(LeftHindLeg_C_Angles(3) - (LeftHindLeg_C_Angles(2))) / Phase4Shift
    ''' <summary>
    ''' |3 - 8| / 18 ≈ 0.278.
    ''' </summary>
    Public LeftHindLegPawShift4 As Double = Math.Abs(LeftHindLegPawAngles(3) - (LeftHindLegPawAngles(2))) / Phase4Shift
    Public RhtForeLeg_A_Shift4 As Double = ((RhtForeLeg_A_Angles(3) - (RhtForeLeg_A_Angles(2))) / Phase4Shift)
    ''' <summary>
    ''' (15 - 13) / 18 ≈ 0.111.
    ''' </summary>
    Public RhtForeLeg_B_Shift4 As Double = ((RhtForeLeg_B_Angles(3) - (RhtForeLeg_B_Angles(2))) / Phase4Shift)
    ''' <summary>
    ''' RhtForeLeg_C_Angles(2) is 0, so the angle alone equals the change: 18 / 18 = 1. This no
    ''' longer holds if that entry becomes nonzero.
    ''' </summary>
    Public RhtForeLeg_C_Shift4 As Double = ((RhtForeLeg_C_Angles(3)) / Phase4Shift)
    Public RhtForeLegPawShift4 As Double = Math.Abs(RhtForeLegPawAngles(3) - (RhtForeLegPawAngles(2))) / Phase4Shift
    ''' <summary>
    ''' |-8 - 1| / 18 = 0.5.
    ''' </summary>
    Public LeftForeLeg_A_Shift4 As Double = Math.Abs(LeftForeLeg_A_Angles(3) - (LeftForeLeg_A_Angles(2))) / Phase4Shift
    ''' <summary>
    ''' (-8 - (-46)) / 18 ≈ 2.111.
    ''' </summary>
    Public LeftForeLeg_B_Shift4 As Double = ((LeftForeLeg_B_Angles(3) - (LeftForeLeg_B_Angles(2))) / Phase4Shift)
    ''' <summary>
    ''' This divides LeftForeLeg_C_Angles(2) itself, not a difference between two entries: 55 / 18 ≈
    ''' 3.056.
    ''' </summary>
    Public LeftForeLeg_C_Shift4 As Double = (LeftForeLeg_C_Angles(2) / Phase4Shift)
    ''' <summary>
    ''' (29 - (-8)) / 18 ≈ 2.056.
    ''' </summary>
    Public LeftForeLegPawShift4 As Double = ((LeftForeLegPawAngles(3) - (LeftForeLegPawAngles(2))) / Phase4Shift)

    ''' <summary>
    ''' |-14 - (-4)| = 10 degrees in phase 5. For example, RhtForeLeg_C_Shift5 = (68 - 18) / 10 = 5.
    ''' </summary>
    Public Phase5Shift As Double = Math.Abs((RhtHindLeg_A_Angles(4) - (RhtHindLeg_A_Angles(3))))
    ''' <summary>
    ''' |-10 - 20| / 10 = 3.
    ''' </summary>
    Public RhtHindLeg_B_Shift5 As Double = Math.Abs(RhtHindLeg_B_Angles(4) - (RhtHindLeg_B_Angles(3))) / Phase5Shift
    ''' <summary>
    ''' (4 - (-42)) / 10 = 4.6.
    ''' </summary>
    Public RhtHindLeg_C_Shift5 As Double = ((RhtHindLeg_C_Angles(4) - (RhtHindLeg_C_Angles(3))) / Phase5Shift)
    Public RhtHindLegPawShift5 As Double = Math.Abs(RhtHindLegPawAngles(4) - (RhtHindLegPawAngles(3))) / Phase5Shift
    Public LeftHindLeg_A_Shift5 As Double = ((LeftHindLeg_A_Angles(4) - (LeftHindLeg_A_Angles(3))) / Phase5Shift)
    Public LeftHindLeg_B_Shift5 As Double = ((LeftHindLeg_B_Angles(4) - (LeftHindLeg_B_Angles(3))) / Phase5Shift)
    ''' <summary>
    ''' |-4 - 12| / 10 = 1.6.
    ''' </summary>
    Public LeftHindLeg_C_Shift5 As Double = Math.Abs(LeftHindLeg_C_Angles(4) - (LeftHindLeg_C_Angles(3))) / Phase5Shift
    Public LeftHindLegPawShift5 As Double = Math.Abs(LeftHindLegPawAngles(4) - (LeftHindLegPawAngles(3))) / Phase5Shift
    Public RhtForeLeg_A_Shift5 As Double = Math.Abs(RhtForeLeg_A_Angles(4) - (RhtForeLeg_A_Angles(3))) / Phase5Shift
    ''' <summary>
    ''' |-41 - 15| / 10 = 5.6.
    ''' </summary>
    Public RhtForeLeg_B_Shift5 As Double = Math.Abs(RhtForeLeg_B_Angles(4) - (RhtForeLeg_B_Angles(3))) / Phase5Shift
    Public RhtForeLeg_C_Shift5 As Double = ((RhtForeLeg_C_Angles(4) - (RhtForeLeg_C_Angles(3))) / Phase5Shift)
    ''' <summary>
    ''' Without Math.Abs this stays negative: (-31 - (-25)) / 10 = -0.6. The extra parentheses have
    ''' no effect.
    ''' </summary>
    Public RhtForeLegPawShift5 As Double = (((RhtForeLegPawAngles(4) - (RhtForeLegPawAngles(3))) / Phase5Shift))
    ''' <summary>
    ''' (3 - (-8)) / 10 = 1.1.
    ''' </summary>
    Public LeftForeLeg_A_Shift5 As Double = ((LeftForeLeg_A_Angles(4) - (LeftForeLeg_A_Angles(3))) / Phase5Shift)
    Public LeftForeLeg_B_Shift5 As Double = ((LeftForeLeg_B_Angles(4) - (LeftForeLeg_B_Angles(3))) / Phase5Shift)
    ''' <summary>
    ''' |-5 - 29| / 10 = 3.4. This is the last ratio and depends on Phase5Shift being declared above
    ''' it.
    ''' </summary>
    Public LeftForeLegPawShift5 As Double = Math.Abs(LeftForeLegPawAngles(4) - (LeftForeLegPawAngles(3))) / Phase5Shift

End Module
