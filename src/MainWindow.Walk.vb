' Drives a key-stepped walking animation: each Right-arrow press moves every leg rotation of
' Avalona by one increment, turns the treadmill and nudges the figure's Canvas top. Three Boolean
' fields form a four-stage cycle: right hind pushes back, right hind swings forward, left hind
' pushes back, left hind swings forward, and then it repeats. Within a stage, the hind leg's
' A-joint angle picks the sub-phase, and reaching an end angle flips the flags so that the next
' press enters the next stage. At each hind-leg handover, a stance method overwrites all sixteen
' joint angles with a fixed pose and restores the top position captured at window load.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Animation
Imports System.Windows.Media
Imports System.Windows.Shapes

Partial Public Class MainWindow
    Inherits System.Windows.Window

    'Treadmill group names and variables
    Dim TreadmillRedTr As New RotateTransform

    ''' <summary>
    ''' True while the right hind leg drives the cycle (its back then forward stages). False while
    ''' the left hind leg does.
    ''' </summary>
    Dim FocusOnRightHind As Boolean = True
    ''' <summary>
    ''' Cleared when the right hind A angle reaches 14. It is set again only when the left hind
    ''' stage finishes, so the right forward stage repeats until its own end test switches focus.
    ''' </summary>
    Dim MoveRhtLegBackwards As Boolean = True
    ''' <summary>
    ''' Cleared when the left hind A angle reaches 14. It is reset together with the other two flags
    ''' at the end of LeftHindForward.
    ''' </summary>
    Dim MoveLeftLegBackwards As Boolean = True

    'Calculations are based on last leg movement being 7degrees
    Dim speed As Integer = 2

#Region "Move_Avalona forwards or backwards"
    ''' <summary>
    ''' Only the Right arrow is handled, and each press advances the animation by exactly one step.
    ''' Other keys do nothing.
    ''' </summary>
    Private Sub MainWindow_KeyDown(sender As Object, e As System.Windows.Input.KeyEventArgs) Handles Me.KeyDown
        If e.Key = Input.Key.Right Then WalkForward()
    End Sub

#Region "Walk Forward"
    Private Sub WalkForward()

#Region "Right or Left Hind Selection"
        ' The two flags select one of the four stages. Only one stage method runs per press, and
        ' it may change the flags for the next press.
        If FocusOnRightHind = True Then
            If MoveRhtLegBackwards = True Then
                RightHindBack()
            Else : RightHindForward()
            End If
        Else
            If MoveLeftLegBackwards = True Then
                LeftHindBack()
            Else : LeftHindForward()
            End If
        End If
#End Region

        ' The treadmill turns 5 degrees on every press, whatever the stage, so a full revolution
        ' takes 72 presses.
        TreadmillRedTr.Angle -= 5

        ' Each leg segment's RotateTransform is attached to its shape on every press, so the
        ' shapes render the angles changed above.
        RightHindLeg_A.RenderTransform = RhtHindLeg_A_Tr
        RightHindLeg_B.RenderTransform = RhtHindLeg_B_Tr
        RightHindLeg_C.RenderTransform = RhtHindLeg_C_Tr
        RightHindLegPaw.RenderTransform = RhtHindPawTr

        LeftHindLeg_A.RenderTransform = LeftHindLeg_A_Tr
        LeftHindLeg_B.RenderTransform = LeftHindLeg_B_Tr
        LeftHindLeg_C.RenderTransform = LeftHindLeg_C_Tr
        LeftHindLegPaw.RenderTransform = LeftHindPawTr

        RightForeLeg_A.RenderTransform = RhtForeLeg_A_Tr
        RightForeLeg_B.RenderTransform = RhtForeLeg_B_Tr
        RightForeLeg_C.RenderTransform = RhtForeLeg_C_Tr
        RightForeLegPaw.RenderTransform = RhtForePawTr

        LeftForeLeg_A.RenderTransform = LeftForeLeg_A_Tr
        LeftForeLeg_B.RenderTransform = LeftForeLeg_B_Tr
        LeftForeLeg_C.RenderTransform = LeftForeLeg_C_Tr
        LeftForeLegPaw.RenderTransform = LeftForePawTr

        TreadmillRedGroup.RenderTransform = TreadmillRedTr
    End Sub
#End Region

    'Calculations are based on last leg movement being 7degrees RightHind and forelegs are outside lower witdth="500"
    'Calculations are based on last spider movement being 7degrees RightHind and forelegs are in Rest Pose
#Region "Walk Forward with Right Hind Leg[Foot on ground]"

    ''' <summary>
    ''' The right hind A angle selects the sub-phase: below 4, 4 to under 8, then 8 to under 14.
    ''' Each step adds speed (2). The tests are separate Ifs rather than ElseIf, so one call can run
    ''' two phases. Starting from 4: 4→6, then 6→8→10 in one call, then 10→12, then 12→14 with the
    ''' flag cleared, for four presses.
    ''' </summary>
    Private Sub RightHindBack()

        'RightHind Foot on ground. Left Hind and fore on ground.
        'Phase 1a CONCATENATED movement here and in right hind - right fore leg.
        If RhtHindLeg_A_Tr.Angle < 04 Then
            ' In phase 1, each right hind joint moves by exactly speed degrees. The other legs
            ' move by their Shift1 constants times speed, with signs that differ per joint.
            RhtHindLeg_A_Tr.Angle += 1 * speed
            RhtHindLeg_B_Tr.Angle += 1 * speed
            RhtHindLeg_C_Tr.Angle -= 1 * speed
            RhtHindPawTr.Angle -= 1 * speed


            LeftHindLeg_A_Tr.Angle -= LeftHindLeg_A_Shift1 * speed
            LeftHindLeg_B_Tr.Angle -= LeftHindLeg_B_Shift1 * speed
            LeftHindLeg_C_Tr.Angle += LeftHindLeg_C_Shift1 * speed
            LeftHindPawTr.Angle += LeftHindLegPawShift1 * speed

            ' The right fore C joint is left unchanged throughout this stage.
            RhtForeLeg_A_Tr.Angle += RhtForeLeg_A_Shift1 * speed
            RhtForeLeg_B_Tr.Angle += RhtForeLeg_B_Shift1 * speed
            RhtForePawTr.Angle -= RhtForeLegPawShift1 * speed

            LeftForeLeg_A_Tr.Angle += LeftForeLeg_A_Shift1 * speed
            LeftForeLeg_B_Tr.Angle -= LeftForeLeg_B_Shift1 * speed
            LeftForeLeg_C_Tr.Angle += LeftForeLeg_C_Shift1 * speed
            LeftForePawTr.Angle -= LeftForeLegPawShift1 * speed
        End If

        'Phase 2b CONCATENATED movement here and in right hind - right fore leg.
        If RhtHindLeg_A_Tr.Angle >= 04 And RhtHindLeg_A_Tr.Angle < 08 Then
            ' This also runs in the same call when phase 1 has just lifted the angle to 4.
            RhtHindLeg_A_Tr.Angle += 1 * speed
            RhtHindLeg_B_Tr.Angle += RhtHindLeg_B_Shift2 * speed
            RhtHindLeg_C_Tr.Angle -= RhtHindLeg_C_Shift2 * speed
            RhtHindPawTr.Angle += RhtHindLegPawShift2 * speed

            LeftHindLeg_A_Tr.Angle += LeftHindLeg_A_Shift2 * speed
            LeftHindLeg_B_Tr.Angle -= LeftHindLeg_B_Shift2 * speed
            LeftHindLeg_C_Tr.Angle += LeftHindLeg_C_Shift2 * speed
            LeftHindPawTr.Angle += LeftHindLegPawShift2 * speed


            RhtForeLeg_A_Tr.Angle += RhtForeLeg_A_Shift2 * speed
            RhtForeLeg_B_Tr.Angle += RhtForeLeg_B_Shift2 * speed
            RhtForePawTr.Angle -= RhtForeLegPawShift2 * speed

            LeftForeLeg_A_Tr.Angle += LeftForeLeg_A_Shift2 * speed
            LeftForeLeg_B_Tr.Angle -= LeftForeLeg_B_Shift2 * speed
            LeftForeLeg_C_Tr.Angle -= LeftForeLeg_C_Shift2 * speed
            LeftForePawTr.Angle += LeftForeLegPawShift2 * speed

        End If

        'Phase 3c CONCATENATED movement here and in right hind - right fore leg.
        If RhtHindLeg_A_Tr.Angle >= 08 And RhtHindLeg_A_Tr.Angle < 14 Then
            ' An angle of 6 is raised to 8 by phase 2 and then to 10 here in the same call.
            RhtHindLeg_A_Tr.Angle += 1 * speed
            RhtHindLeg_B_Tr.Angle += RhtHindLeg_B_Shift3 * speed
            RhtHindLeg_C_Tr.Angle -= RhtHindLeg_C_Shift3 * speed
            RhtHindPawTr.Angle += RhtHindLegPawShift3 * speed

            LeftHindLeg_A_Tr.Angle += LeftHindLeg_A_Shift3 * speed
            LeftHindLeg_B_Tr.Angle -= LeftHindLeg_B_Shift3 * speed
            LeftHindLeg_C_Tr.Angle += LeftHindLeg_C_Shift3 * speed
            LeftHindPawTr.Angle -= LeftHindLegPawShift3 * speed

            RhtForeLeg_A_Tr.Angle += RhtForeLeg_A_Shift3 * speed
            RhtForeLeg_B_Tr.Angle += RhtForeLeg_B_Shift3 * speed
            RhtForePawTr.Angle -= RhtForeLegPawShift3 * speed

            LeftForeLeg_A_Tr.Angle -= LeftForeLeg_A_Shift3 * speed
            LeftForeLeg_B_Tr.Angle += LeftForeLeg_B_Shift3 * speed
            LeftForeLeg_C_Tr.Angle -= LeftForeLeg_C_Shift3 * speed
            LeftForePawTr.Angle += LeftForeLegPawShift3 * speed
        End If

        ' This exact equality needs the steps to land on 14, which speed 2 from 4 does. If a speed
        ' stepped past 14, none of the ranges above would match again and the stage would never
        ' end.
        If RhtHindLeg_A_Tr.Angle = 14 Then
            MoveRhtLegBackwards = False
        End If

    End Sub
#End Region

#Region "Walk Forwards with Right Hind Leg[Foot on ground]"
    'Right Hind and right Fore leg Move forward. Left Hind, left Fore and 
    Private Sub RightHindForward()
        'Phase 5a CONCATENATED movement here and in right hind - right fore leg.
        If RhtHindLeg_A_Tr.Angle <= 14 And RhtHindLeg_A_Tr.Angle > -04 Then
            ' Phase 5 counts the angle down from 14 to -4 in steps of 2, which takes nine presses.
            ' Each step also raises the figure through ShiftAvalonaUp.
            RhtHindLeg_A_Tr.Angle -= 1 * speed
            RhtHindLeg_B_Tr.Angle += RhtHindLeg_B_Shift4 * speed
            RhtHindLeg_C_Tr.Angle -= RhtHindLeg_C_Shift4 * speed
            RhtHindPawTr.Angle += RhtHindLegPawShift4 * speed

            LeftHindLeg_A_Tr.Angle += LeftHindLeg_A_Shift4 * speed
            LeftHindLeg_B_Tr.Angle += LeftHindLeg_B_Shift4 * speed
            LeftHindLeg_C_Tr.Angle -= LeftHindLeg_C_Shift4 * speed
            LeftHindPawTr.Angle -= LeftHindLegPawShift4 * speed

            RhtForeLeg_A_Tr.Angle += RhtForeLeg_A_Shift4 * speed
            RhtForeLeg_B_Tr.Angle += RhtForeLeg_B_Shift4 * speed
            RhtForeLeg_C_Tr.Angle += RhtForeLeg_C_Shift4 * speed
            RhtForePawTr.Angle -= RhtForeLegPawShift4 * speed

            LeftForeLeg_A_Tr.Angle -= LeftForeLeg_A_Shift4 * speed
            LeftForeLeg_B_Tr.Angle += LeftForeLeg_B_Shift4 * speed
            LeftForeLeg_C_Tr.Angle -= LeftForeLeg_C_Shift4 * speed
            LeftForePawTr.Angle += LeftForeLegPawShift4 * speed

            ShiftAvalonaUp()
        End If

        ' The left fore C joint is snapped to 0 when phase 5 ends. Phase 6 below never changes it,
        ' so it holds 0 until the stance pose sets it again.
        If RhtHindLeg_A_Tr.Angle = -04 Then LeftForeLeg_C_Tr.Angle = 000

        'Phase 6a CONCATENATED movement here and in right hind - right fore leg.
        If RhtHindLeg_A_Tr.Angle <= -04 And RhtHindLeg_A_Tr.Angle > -14 Then
            ' Phase 6 moves at half rate: 1 × 2 × 0.5 = 1 degree per press. The call that reached
            ' -4 continues here at once to -5, so ten steps reach -14.
            RhtHindLeg_A_Tr.Angle -= 1 * speed * 0.5
            RhtHindLeg_B_Tr.Angle -= RhtHindLeg_B_Shift5 * speed * 0.5
            RhtHindLeg_C_Tr.Angle += RhtHindLeg_C_Shift5 * speed * 0.5
            RhtHindPawTr.Angle -= RhtHindLegPawShift5 * speed * 0.5

            LeftHindLeg_A_Tr.Angle += LeftHindLeg_A_Shift5 * speed * 0.5
            LeftHindLeg_B_Tr.Angle += LeftHindLeg_B_Shift5 * speed * 0.5
            LeftHindLeg_C_Tr.Angle -= LeftHindLeg_C_Shift5 * speed * 0.5
            LeftHindPawTr.Angle -= LeftHindLegPawShift5 * speed * 0.5

            RhtForeLeg_A_Tr.Angle -= RhtForeLeg_A_Shift5 * speed * 0.5
            RhtForeLeg_B_Tr.Angle -= RhtForeLeg_B_Shift5 * speed * 0.5
            RhtForeLeg_C_Tr.Angle += RhtForeLeg_C_Shift5 * speed * 0.5
            RhtForePawTr.Angle += RhtForeLegPawShift5 * speed * 0.5

            LeftForeLeg_A_Tr.Angle += LeftForeLeg_A_Shift5 * speed * 0.5
            LeftForeLeg_B_Tr.Angle += LeftForeLeg_B_Shift5 * speed * 0.5
            LeftForePawTr.Angle -= LeftForeLegPawShift5 * speed * 0.5
            ' The figure is lowered in every phase 6 step, mirroring the rise in phase 5.
            ShiftAvalonaDown()
        End If


        ' Focus passes to the left hind leg. The stance pose puts the left hind A angle at 4,
        ' which is exactly where LeftHindBack's first range begins.
        If RhtHindLeg_A_Tr.Angle = -14 Then
            FocusOnRightHind = False
            RhtHndFocusPhase5Stance()
        End If
    End Sub
#End Region

#Region "Walk Forward with Left Hind Leg[Foot on ground]"

    ''' <summary>
    ''' This mirrors the right-hind back stage, with the Rht and Left shift constants swapped, so
    ''' each left leg retraces the path its right counterpart took, and the reverse. It has no
    ''' below-4 phase, because the stance pose always leaves this angle at 4 before this stage runs.
    ''' </summary>
    Private Sub LeftHindBack()
        'Phase 2b CONCATENATED movement here and in right hind - right fore leg.
        If LeftHindLeg_A_Tr.Angle >= 04 And LeftHindLeg_A_Tr.Angle < 08 Then
            ' As on the right side, 4→6, 6→8→10, 10→12, 12→14 takes four presses.
            LeftHindLeg_A_Tr.Angle += 1 * speed
            LeftHindLeg_B_Tr.Angle += RhtHindLeg_B_Shift2 * speed
            LeftHindLeg_C_Tr.Angle -= RhtHindLeg_C_Shift2 * speed
            LeftHindPawTr.Angle += RhtHindLegPawShift2 * speed

            RhtHindLeg_A_Tr.Angle += LeftHindLeg_A_Shift2 * speed
            RhtHindLeg_B_Tr.Angle -= LeftHindLeg_B_Shift2 * speed
            RhtHindLeg_C_Tr.Angle += LeftHindLeg_C_Shift2 * speed
            RhtHindPawTr.Angle += LeftHindLegPawShift2 * speed


            ' The left fore C joint is not moved here, just as the right fore C joint is not moved
            ' in RightHindBack.
            LeftForeLeg_A_Tr.Angle += RhtForeLeg_A_Shift2 * speed
            LeftForeLeg_B_Tr.Angle += RhtForeLeg_B_Shift2 * speed
            LeftForePawTr.Angle -= RhtForeLegPawShift2 * speed

            RhtForeLeg_A_Tr.Angle += LeftForeLeg_A_Shift2 * speed
            RhtForeLeg_B_Tr.Angle -= LeftForeLeg_B_Shift2 * speed
            RhtForeLeg_C_Tr.Angle -= LeftForeLeg_C_Shift2 * speed
            RhtForePawTr.Angle += LeftForeLegPawShift2 * speed

        End If

        'Phase 3c CONCATENATED movement here and in right hind - right fore leg.
        If LeftHindLeg_A_Tr.Angle >= 08 And LeftHindLeg_A_Tr.Angle < 14 Then
            LeftHindLeg_A_Tr.Angle += 1 * speed
            LeftHindLeg_B_Tr.Angle += RhtHindLeg_B_Shift3 * speed
            LeftHindLeg_C_Tr.Angle -= RhtHindLeg_C_Shift3 * speed
            LeftHindPawTr.Angle += RhtHindLegPawShift3 * speed

            RhtHindLeg_A_Tr.Angle += LeftHindLeg_A_Shift3 * speed
            RhtHindLeg_B_Tr.Angle -= LeftHindLeg_B_Shift3 * speed
            RhtHindLeg_C_Tr.Angle += LeftHindLeg_C_Shift3 * speed
            RhtHindPawTr.Angle -= LeftHindLegPawShift3 * speed

            LeftForeLeg_A_Tr.Angle += RhtForeLeg_A_Shift3 * speed
            LeftForeLeg_B_Tr.Angle += RhtForeLeg_B_Shift3 * speed
            LeftForePawTr.Angle -= RhtForeLegPawShift3 * speed

            RhtForeLeg_A_Tr.Angle -= LeftForeLeg_A_Shift3 * speed
            RhtForeLeg_B_Tr.Angle += LeftForeLeg_B_Shift3 * speed
            RhtForeLeg_C_Tr.Angle -= LeftForeLeg_C_Shift3 * speed
            RhtForePawTr.Angle += LeftForeLegPawShift3 * speed
        End If

        ' This exact equality relies on speed landing the angle on 14.
        If LeftHindLeg_A_Tr.Angle = 14 Then
            MoveLeftLegBackwards = False
        End If
    End Sub
#End Region


#Region "Walk Forwards with Left Hind Leg[Foot on ground]"
    'Right Hind and right Fore leg Move forward. Left Hind, left Fore and 
    Private Sub LeftHindForward()

        ' This mirrors phase 5 of RightHindForward: nine presses from 14 down to -4, raising the
        ' figure each time.
        If LeftHindLeg_A_Tr.Angle <= 14 And LeftHindLeg_A_Tr.Angle > -04 Then
            LeftHindLeg_A_Tr.Angle -= 1 * speed
            LeftHindLeg_B_Tr.Angle += RhtHindLeg_B_Shift4 * speed
            LeftHindLeg_C_Tr.Angle -= RhtHindLeg_C_Shift4 * speed
            LeftHindPawTr.Angle += RhtHindLegPawShift4 * speed

            RhtHindLeg_A_Tr.Angle += LeftHindLeg_A_Shift4 * speed
            RhtHindLeg_B_Tr.Angle += LeftHindLeg_B_Shift4 * speed
            RhtHindLeg_C_Tr.Angle -= LeftHindLeg_C_Shift4 * speed
            RhtHindPawTr.Angle -= LeftHindLegPawShift4 * speed


            LeftForeLeg_A_Tr.Angle += RhtForeLeg_A_Shift4 * speed
            LeftForeLeg_B_Tr.Angle += RhtForeLeg_B_Shift4 * speed
            LeftForeLeg_C_Tr.Angle += RhtForeLeg_C_Shift4 * speed
            LeftForePawTr.Angle -= RhtForeLegPawShift4 * speed

            RhtForeLeg_A_Tr.Angle -= LeftForeLeg_A_Shift4 * speed
            RhtForeLeg_B_Tr.Angle += LeftForeLeg_B_Shift4 * speed
            RhtForeLeg_C_Tr.Angle -= LeftForeLeg_C_Shift4 * speed
            RhtForePawTr.Angle += LeftForeLegPawShift4 * speed

            ShiftAvalonaUp()
        End If

        ' The right fore C joint is snapped to 0. Phase 6 below leaves it there until the stance
        ' pose resets it.
        If LeftHindLeg_A_Tr.Angle = -04 Then RhtForeLeg_C_Tr.Angle = 000

        ' Half-rate phase: one degree per press from -4 to -14, including the step in the same
        ' call that reached -4.
        If LeftHindLeg_A_Tr.Angle <= -04 And LeftHindLeg_A_Tr.Angle > -14 Then
            LeftHindLeg_A_Tr.Angle -= 1 * speed * 0.5
            LeftHindLeg_B_Tr.Angle -= RhtHindLeg_B_Shift5 * speed * 0.5
            LeftHindLeg_C_Tr.Angle += RhtHindLeg_C_Shift5 * speed * 0.5
            LeftHindPawTr.Angle -= RhtHindLegPawShift5 * speed * 0.5

            RhtHindLeg_A_Tr.Angle += LeftHindLeg_A_Shift5 * speed * 0.5
            RhtHindLeg_B_Tr.Angle += LeftHindLeg_B_Shift5 * speed * 0.5
            RhtHindLeg_C_Tr.Angle -= LeftHindLeg_C_Shift5 * speed * 0.5
            RhtHindPawTr.Angle -= LeftHindLegPawShift5 * speed * 0.5

            LeftForeLeg_A_Tr.Angle -= RhtForeLeg_A_Shift5 * speed * 0.5
            LeftForeLeg_B_Tr.Angle -= RhtForeLeg_B_Shift5 * speed * 0.5
            LeftForeLeg_C_Tr.Angle += RhtForeLeg_C_Shift5 * speed * 0.5
            LeftForePawTr.Angle += RhtForeLegPawShift5 * speed * 0.5

            RhtForeLeg_A_Tr.Angle += LeftForeLeg_A_Shift5 * speed * 0.5
            RhtForeLeg_B_Tr.Angle += LeftForeLeg_B_Shift5 * speed * 0.5
            RhtForePawTr.Angle -= LeftForeLegPawShift5 * speed * 0.5
            ShiftAvalonaDown()
        End If


        ' All three flags are reset, which closes the cycle. LeftHndFocusPhase5Stance leaves the
        ' right hind A angle at 4, RightHindBack's phase 2 entry, so that method's below-4 phase
        ' can only run if the angle starts below 4.
        If LeftHindLeg_A_Tr.Angle = -14 Then
            FocusOnRightHind = True
            MoveRhtLegBackwards = True
            MoveLeftLegBackwards = True
            LeftHndFocusPhase5Stance()
        End If
    End Sub
#End Region '"Walk Forward on Left Hind"

    ''' <summary>
    ''' This sets the fixed handover pose: the right hind at the end of its forward swing (A = -14)
    ''' and the left hind at 4, ready for LeftHindBack. It overwrites every joint, so increments
    ''' from the stage just finished do not carry into the next stage.
    ''' </summary>
    Private Sub RhtHndFocusPhase5Stance()
        RhtHindLeg_A_Tr.Angle = -14
        RhtHindLeg_B_Tr.Angle = -10
        RhtHindLeg_C_Tr.Angle = 04
        RhtHindPawTr.Angle = 20

        LeftHindLeg_A_Tr.Angle = 04
        LeftHindLeg_B_Tr.Angle = 04
        LeftHindLeg_C_Tr.Angle = -04
        LeftHindPawTr.Angle = -4

        RhtForeLeg_A_Tr.Angle = 6
        RhtForeLeg_B_Tr.Angle = -41
        RhtForeLeg_C_Tr.Angle = 68
        RhtForePawTr.Angle = -31

        LeftForeLeg_A_Tr.Angle = 3
        LeftForeLeg_B_Tr.Angle = 2
        LeftForeLeg_C_Tr.Angle = 0
        LeftForePawTr.Angle = -5

        ' The rise and fall do not cancel out: nine rises of about 0.478 total about 4.3, while
        ' ten drops of about 0.222 total about 2.2. Restoring Y_Pos keeps the figure from drifting
        ' upward each cycle.
        Canvas.SetTop(Avalona, Y_Pos)
    End Sub

    ''' <summary>
    ''' This is the mirror pose with left and right swapped. The left hind ends at -14, and the
    ''' right hind is placed at 4 for RightHindBack.
    ''' </summary>
    Private Sub LeftHndFocusPhase5Stance()
        LeftHindLeg_A_Tr.Angle = -14
        LeftHindLeg_B_Tr.Angle = -10
        LeftHindLeg_C_Tr.Angle = 04
        LeftHindPawTr.Angle = 20

        RhtHindLeg_A_Tr.Angle = 04
        RhtHindLeg_B_Tr.Angle = 04
        RhtHindLeg_C_Tr.Angle = -04
        RhtHindPawTr.Angle = -4

        LeftForeLeg_A_Tr.Angle = 6
        LeftForeLeg_B_Tr.Angle = -41
        LeftForeLeg_C_Tr.Angle = 68
        LeftForePawTr.Angle = -31

        RhtForeLeg_A_Tr.Angle = 3
        RhtForeLeg_B_Tr.Angle = 2
        RhtForeLeg_C_Tr.Angle = 0
        RhtForePawTr.Angle = -5

        ' The top is reset here for the same reason as in the right-hand stance, since the left
        ' stages use the same shift amounts.
        Canvas.SetTop(Avalona, Y_Pos)
    End Sub

    ''' <summary>
    ''' The figure moves up by reducing its Canvas top. With speed 2, the shift is 0.23888… × 2 ≈
    ''' 0.478 units per press.
    ''' </summary>
    Private Sub ShiftAvalonaUp()
        Dim TopPos As Double = Canvas.GetTop(Avalona)
        Dim ShiftUp As Double = 0.23888888888888887 * speed
        Canvas.SetTop(Avalona, TopPos - ShiftUp)
    End Sub

    Private Sub ShiftAvalonaDown()
        Dim TopPos As Double = Canvas.GetTop(Avalona)
        ' This carries the same 0.5 half-rate factor as phase 6, giving 0.2222… × 2 × 0.5 ≈ 0.222
        ' units per press.
        Dim ShiftDown As Double = 0.2222222222222222 * speed * 0.5

        Canvas.SetTop(Avalona, TopPos + ShiftDown)
    End Sub
#End Region

    ''' <summary>
    ''' This captures the figure's starting Canvas top, which both stance methods restore. If
    ''' Canvas.Top is not set on Avalona, Canvas.GetTop returns NaN, and that value would then pass
    ''' through the shift and reset calls.
    ''' </summary>
    Private Sub Window_Loaded(sender As Object, e As System.Windows.RoutedEventArgs)
        Y_Pos = Canvas.GetTop(Avalona)
    End Sub

End Class
