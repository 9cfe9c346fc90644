''' <summary>
''' Runs a fixed chain of steps that, for every camera in ALL_Camera, checks it against the required
''' field of view and resolution, picks the lens whose focal length is nearest, and derives
''' distances, spacer and tube-module counts and the object size per pixel. start sizes the shared
''' Filter and Camera arrays, then each step fills some columns for every device and calls the next
''' step. The order matters because later steps read columns written earlier: the scale in column 0,
''' the lens index in column 2 and the spacer index in column 10. Each step returns only what its
''' successor returns, and finish always returns True, so the chain returns True whenever it runs to
''' the end. Both arrays are indexed by device.id, and lens and spacer ids are used as positions in
''' their lists.
''' </summary>
Public Class calculation
    Inherits database
    '#############################################################################
    '############            Steps for calculations            ###################
    '#############################################################################
    Public Shared Function start() As Boolean
        ' ReDim without Preserve discards the previous run's values, so every cell starts as False
        ' or 0. Later steps depend on that: Filter(…, 3) is only ever set True, and unset spacer
        ' indices stay 0. Each device.id must lie between 0 and ALL_Camera.Count - 1, or indexing
        ' throws.
        ReDim Filter(ALL_Camera.Count - 1, 22)
        ' Columns 0 to 22 hold one derived value per step. Compact devices leave the c-mount-only
        ' columns 7 to 12 and 14 to 17 at 0.
        ReDim Camera(ALL_Camera.Count - 1, 22)
        ' Entering step_1 starts the whole chain, and its result is the result of finish.
        If step_1() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 1: Filter                    ###################
    '#############################################################################
    Private Shared Function step_1() As Boolean
        ' Fills Filter columns 0 to 2 and the scale in Camera column 0 for each device.
        For Each device In ALL_Camera
            ' check resolution
            If (device.resolution_x_w / main.resolution >= main.fovW) And device.resolution_y_h / main.resolution >= main.fovH Then
                Filter(device.id, 0) = True
            Else
                Filter(device.id, 0) = False
            End If
            ' check landscape or portrait
            If main.fovH / main.fovW <= device.device_format_y Then
                Filter(device.id, 1) = True
            Else
                Filter(device.id, 1) = False
            End If
            ' check if vertical or horizontal
            If (main.fovH / device.device_format_y > main.fovW) Then
                Filter(device.id, 2) = True
            Else
                Filter(device.id, 2) = False
            End If

            ' camera[*][0] = scale of sensor to field of view
            Select Case Filter(device.id, 2)
                Case False
                    Camera(device.id, 0) = device.device_w / main.fovW
                Case True
                    Camera(device.id, 0) = device.device_h / main.fovH
            End Select
        Next
        If step_5() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    ' fixed focusing of the mount
    Private Shared Function step_5() As Boolean
        ' dC starts at 0 as a fresh local, and Fix(0) becomes the mean dVK over all c-mount
        ' lenses.
        Dim dC As Double
        For Each c_mount In ALL_CMOUNT
            dC = dC + c_mount.dVK
        Next
        ' With no c-mount lenses the Double division is 0 / 0 and yields NaN.
        Fix(0) = dC / ALL_CMOUNT.Count

        If step_6() = True Then
            Return True
        Else
            Return False
        End If
    End Function

    ' calculate total object distance
    Private Shared Function step_6() As Boolean
        For Each device In ALL_Camera

            Select Case device.compact
                ' add the middle tube
                Case False
                    ' Non-compact devices add the mean mount value Fix(0) to distance2 before
                    ' scaling, e.g. (300 + 10) x 0.088 = 27.28. This is the focal length that step
                    ' 7 searches for.
                    Camera(device.id, 1) = (main.distance2 + Fix(0)) * Camera(device.id, 0)
                Case True
                    ' do not change anything
                    Camera(device.id, 1) = main.distance2 * Camera(device.id, 0)
            End Select

        Next
        If step_7() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 7: ID finder                 ###################
    '#############################################################################
    Private Shared Function step_7() As Boolean
        ' find the matching lens for each camera
        For Each device In ALL_Camera
            ' tolerancecheck(0, 0) holds the smallest focal-length gap seen so far, and (0, 1)
            ' holds the id of that lens. Starting the gap at 1e16 lets the first lens win the
            ' first comparison. If the list is empty, the id stays 0.
            Dim tolerancecheck(0, 1) As Double
            tolerancecheck(0, 0) = 1 * 10 ^ 16
            If device.compact = False Then
                ' check for c-mount lenses
                For Each lens In ALL_CMOUNT
                    ' The strict < keeps the earlier lens when two gaps are equal.
                    If Math.Abs(lens.f_focal_length_Flyer - Camera(device.id, 1)) < tolerancecheck(0, 0) Then
                        tolerancecheck(0, 0) = Math.Abs(lens.f_focal_length_Flyer - Camera(device.id, 1))
                        tolerancecheck(0, 1) = lens.id
                    End If
                Next
                ' main.change_f shifts the chosen lens by that many ids. If the shifted id would
                ' reach Count, the nearest lens is kept and the device is marked as failing. For
                ' example, nearest 3 with change_f 1 and Count 6 gives 4; with change_f 3 it gives
                ' 6, so 3 is kept and Filter(…, 0) is cleared.
                If tolerancecheck(0, 1) + main.change_f < ALL_CMOUNT.Count Then
                    Camera(device.id, 2) = tolerancecheck(0, 1) + main.change_f
                Else
                    Camera(device.id, 2) = tolerancecheck(0, 1)
                    ' set the filter to false
                    Filter(device.id, 0) = False
                End If
                ' The index is then clamped to maxID(0) above and to 0 below, which also catches a
                ' negative change_f. maxID(0) bounds this c-mount branch, maxID(2) the Profi
                ' branch and maxID(1) the compact branch.
                If Camera(device.id, 2) > maxID(0) Then
                    Camera(device.id, 2) = maxID(0)
                End If
                If Camera(device.id, 2) < 0 Then
                    Camera(device.id, 2) = 0
                End If
            Else
                ' check for Profi lenses
                If main.Profi = True Then
                    ' This is the same nearest-focal-length search and change_f shift as above,
                    ' run over ALL_COMPACT_Profi and bounded by maxID(2).
                    For Each lens In ALL_COMPACT_Profi
                        If Math.Abs(lens.f_focal_length_Flyer - Camera(device.id, 1)) < tolerancecheck(0, 0) Then
                            tolerancecheck(0, 0) = Math.Abs(lens.f_focal_length_Flyer - Camera(device.id, 1))
                            tolerancecheck(0, 1) = lens.id
                        End If
                    Next
                    If tolerancecheck(0, 1) + main.change_f < ALL_COMPACT_Profi.Count Then
                        Camera(device.id, 2) = tolerancecheck(0, 1) + main.change_f
                    Else
                        Camera(device.id, 2) = tolerancecheck(0, 1)
                        ' set the filter to false
                        Filter(device.id, 0) = False
                    End If
                    If Camera(device.id, 2) > maxID(2) Then
                        Camera(device.id, 2) = maxID(2)
                    End If
                    If Camera(device.id, 2) < 0 Then
                        Camera(device.id, 2) = 0
                    End If
                Else
                    ' check for compact lenses
                    For Each lens In ALL_COMPACT
                        ' This is the same search and shift again, run over ALL_COMPACT and
                        ' bounded by maxID(1).
                        If Math.Abs(lens.f_focal_length_Flyer - Camera(device.id, 1)) < tolerancecheck(0, 0) Then
                            tolerancecheck(0, 0) = Math.Abs(lens.f_focal_length_Flyer - Camera(device.id, 1))
                            tolerancecheck(0, 1) = lens.id
                        End If
                    Next
                    If tolerancecheck(0, 1) + main.change_f < ALL_COMPACT.Count Then
                        Camera(device.id, 2) = tolerancecheck(0, 1) + main.change_f
                    Else
                        Camera(device.id, 2) = tolerancecheck(0, 1)
                        ' set the filter to false
                        Filter(device.id, 0) = False
                    End If
                    If Camera(device.id, 2) > maxID(1) Then
                        Camera(device.id, 2) = maxID(1)
                    End If
                    If Camera(device.id, 2) < 0 Then
                        Camera(device.id, 2) = 0
                    End If
                End If
            End If
        Next
        If step_8() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 8: distance                  ###################
    '#############################################################################
    Private Shared Function step_8() As Boolean
        ' find the distance of target to cam
        For Each device In ALL_Camera
            ' Camera(…, 2) is used as a position in the list it was picked from. Lens ids must
            ' therefore equal their list positions, and main.Profi must select the same list as in
            ' step 7.
            If device.compact = False Then
                ' Object distance follows the thin-lens relation f / m + f, with m the scale from
                ' column 0. For example, 25 / 0.088 + 25 = 309.1.
                Camera(device.id, 3) = ALL_CMOUNT(Camera(device.id, 2)).f_focal_length_Flyer / Camera(device.id, 0) + ALL_CMOUNT(Camera(device.id, 2)).f_focal_length_Flyer
            Else
                If main.Profi = True Then
                    Camera(device.id, 3) = ALL_COMPACT_Profi(Camera(device.id, 2)).f_focal_length_Flyer / Camera(device.id, 0) + ALL_COMPACT_Profi(Camera(device.id, 2)).f_focal_length_Flyer
                Else
                    Camera(device.id, 3) = ALL_COMPACT(Camera(device.id, 2)).f_focal_length_Flyer / Camera(device.id, 0) + ALL_COMPACT(Camera(device.id, 2)).f_focal_length_Flyer
                End If
            End If
        Next
        If step_9() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 9: CMH                       ###################
    '#############################################################################
    Private Shared Function step_9() As Boolean
        ' CMH based on vertical or horizontal
        For Each device In ALL_Camera
            ' Columns 4 and 5 follow the axis chosen in Filter column 2, so sensor size and field
            ' size refer to the same direction.
            If Filter(device.id, 2) = True Then
                Camera(device.id, 4) = device.device_h
            Else
                Camera(device.id, 4) = device.device_w
            End If
        Next
        If step_10() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 10: CMfov based on h or w    ###################
    '#############################################################################
    Private Shared Function step_10() As Boolean
        For Each device In ALL_Camera
            If Filter(device.id, 2) = True Then
                Camera(device.id, 5) = main.fovH
            Else
                Camera(device.id, 5) = main.fovW
            End If
        Next
        If step_11() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 11: P                        ###################
    '#############################################################################
    Private Shared Function step_11() As Boolean
        For Each device In ALL_Camera
            ' P is sensor size times object distance over field size along that axis, e.g. 8.8 x
            ' 309.1 / 100 = 27.2.
            Camera(device.id, 6) = Camera(device.id, 4) * Camera(device.id, 3) / Camera(device.id, 5)
        Next
        If step_12() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 12: Vnn                      ###################
    '#############################################################################
    Private Shared Function step_12() As Boolean
        For Each device In ALL_Camera
            If device.compact = False Then
                ' Only c-mount devices get columns 7 to 9. For example, sensor size 8.8,
                ' min_object_dist 100 and focal length 25 give 8.8 x (100 / 25 - 1) = 26.4.
                Camera(device.id, 7) = Camera(device.id, 4) * (ALL_CMOUNT(Camera(device.id, 2)).min_object_dist / ALL_CMOUNT(Camera(device.id, 2)).f_focal_length_Flyer - 1)
            End If
        Next
        If step_13() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 13: p_o_min                  ###################
    '#############################################################################
    Private Shared Function step_13() As Boolean
        For Each device In ALL_Camera
            If device.compact = False Then
                ' Dividing by column 7 cancels the sensor size, leaving f / (min_object_dist - f),
                ' which is 0.333 in the example. A lens whose min_object_dist equals its focal
                ' length makes column 7 zero and this value Infinity.
                Camera(device.id, 8) = Camera(device.id, 4) / Camera(device.id, 7)
            End If
        Next
        If step_14() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 14: Vmin                     ###################
    '#############################################################################
    Private Shared Function step_14() As Boolean
        For Each device In ALL_Camera
            If device.compact = False Then
                ' Vmin = f x (scale - p_o_min). In the example, 25 x (0.088 - 0.333) = -6.1, which
                ' is not positive.
                Camera(device.id, 9) = ALL_CMOUNT(Camera(device.id, 2)).f_focal_length_Flyer * (Camera(device.id, 0) - Camera(device.id, 8))
            End If
        Next
        If step_15() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 15: Filter Vmin 2            ###################
    '#############################################################################
    Private Shared Function step_15() As Boolean
        For Each device In ALL_Camera
            If device.compact = False Then
                ' The flag is only ever set True and never cleared, so it relies on the ReDim in
                ' start for its False default.
                If Camera(device.id, 9) > 0 Then
                    Filter(device.id, 3) = True
                End If
            End If
        Next
        If step_16() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 16: Vxx                      ###################
    '#############################################################################
    Private Shared Function step_16() As Boolean
        For Each device In ALL_Camera
            If Filter(device.id, 3) = True Then
                ' Takes the first spacer in list order that is longer than Vmin; this is the
                ' shortest fitting spacer only if ALL_Spacer is ordered by size. When no spacer
                ' fits, or the flag is False, column 10 stays 0 and steps 18 and 21 use the spacer
                ' at position 0.
                For Each spacer In ALL_Spacer
                    If spacer.sizee > Camera(device.id, 9) Then
                        Camera(device.id, 10) = spacer.id
                        Exit For
                    End If
                Next
            End If
        Next
        If step_17() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 17: GvH1                     ###################
    '#############################################################################
    Private Shared Function step_17() As Boolean
        For Each device In ALL_Camera
            If device.compact = False Then
                ' GvH1 subtracts the lens's Total_length_d minus H1 from the object distance in
                ' column 3.
                Camera(device.id, 11) = Camera(device.id, 3) - (ALL_CMOUNT(Camera(device.id, 2)).Total_length_d - ALL_CMOUNT(Camera(device.id, 2)).H1)
            End If
        Next
        If step_18() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 18: AF = dC + CMH + Vxx      ###################
    '#############################################################################
    Private Shared Function step_18() As Boolean
        For Each device In ALL_Camera
            If device.compact = False Then
                ' CMH here is the directly referenced member, not the per-device Camera(…, 4). The
                ' spacer id from column 10 is used as a position in ALL_Spacer.
                Camera(device.id, 12) = ALL_CMOUNT(Camera(device.id, 2)).dC + CMH + ALL_Spacer(Camera(device.id, 10)).sizee
            End If
        Next
        If step_19() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 19: Lamp_max                 ###################
    '#############################################################################
    Private Shared Function step_19() As Boolean
        For Each device In ALL_Camera
            If device.compact = False Then
                ' For c-mount devices, Lamp_max adds AF to GvH1. Compact devices instead subtract
                ' the lens's own GvH1 from the object distance. They are then failed in Filter(…,
                ' 0) when the result falls outside the lens's range from min_object_dist to
                ' max_object_dist.
                Camera(device.id, 13) = Camera(device.id, 12) + Camera(device.id, 11)
            Else
                If main.Profi = True Then
                    Camera(device.id, 13) = Camera(device.id, 3) - ALL_COMPACT_Profi(Camera(device.id, 2)).GvH1
                    ' filter
                    If Camera(device.id, 13) > ALL_COMPACT_Profi(Camera(device.id, 2)).max_object_dist Then
                        Filter(device.id, 0) = False
                    End If
                    If Camera(device.id, 13) < ALL_COMPACT_Profi(Camera(device.id, 2)).min_object_dist Then
                        Filter(device.id, 0) = False
                    End If
                Else
                    Camera(device.id, 13) = Camera(device.id, 3) - ALL_COMPACT(Camera(device.id, 2)).GvH1
                    ' filter
                    If Camera(device.id, 13) > ALL_COMPACT(Camera(device.id, 2)).max_object_dist Then
                        Filter(device.id, 0) = False
                    End If
                    If Camera(device.id, 13) < ALL_COMPACT(Camera(device.id, 2)).min_object_dist Then
                        Filter(device.id, 0) = False
                    End If
                End If
            End If
        Next
        If step_20() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 20: centre to mount          ###################
    '#############################################################################
    Private Shared Function step_20() As Boolean
        For Each device In ALL_Camera
            If device.compact = False Then
                ' Adds the fixed dc_mount offset to Lamp_max. Compact devices keep 0 in this
                ' column.
                Camera(device.id, 14) = Camera(device.id, 13) + dc_mount
            End If
        Next
        If step_21() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 21: dl                       ###################
    '#############################################################################
    Private Shared Function step_21() As Boolean
        For Each device In ALL_Camera
            If device.compact = False Then
                Dim CMH1 As Double
                ' CMH1 is the lens dC plus the chosen spacer length. Only the part that exceeds
                ' c_mount_tube_in is filled with modules.
                CMH1 = ALL_CMOUNT(Camera(device.id, 2)).dC + ALL_Spacer(Camera(device.id, 10)).sizee
                If CMH1 - c_mount_tube_in > 0 Then
                    ' Ceiling rounds up to whole modules. For example, CMH1 40, c_mount_tube_in 25
                    ' and module length 10 give Ceiling(1.5) = 2. Anything not above
                    ' c_mount_tube_in needs 0 modules.
                    Camera(device.id, 15) = Math.Ceiling((CMH1 - c_mount_tube_in) / c_mount_tube_module_in)
                Else
                    Camera(device.id, 15) = 0
                End If
            End If
        Next
        If step_22() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 22: y                        ###################
    '#############################################################################
    Private Shared Function step_22() As Boolean
        For Each device In ALL_Camera
            If device.compact = False Then
                ' y is the outer tube length plus the module count from column 15 times the module
                ' length, e.g. 30 + 2 x 10 = 50.
                Camera(device.id, 16) = c_mount_tube_out + Camera(device.id, 15) * c_mount_tube_module_in
            End If
        Next
        If step_23() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 23: GvH                      ###################
    '#############################################################################
    Private Shared Function step_23() As Boolean
        For Each device In ALL_Camera
            If device.compact = False Then
                ' GvH is Lamp_max minus the tube length y.
                Camera(device.id, 17) = Camera(device.id, 13) - Camera(device.id, 16)
            End If
        Next
        If step_24() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 24: opx                      ###################
    '#############################################################################
    Private Shared Function step_24() As Boolean
        For Each device In ALL_Camera
            ' Gives pixels per unit of field along the axis chosen in step 1, e.g. 2000 / 100 =
            ' 20. Reading ALL_Camera(device.id) assumes each id equals its list position.
            If Filter(device.id, 2) = True Then
                Camera(device.id, 18) = ALL_Camera(device.id).resolution_y_h / Camera(device.id, 5)
            Else
                Camera(device.id, 18) = ALL_Camera(device.id).resolution_x_w / Camera(device.id, 5)
            End If
        Next
        If step_25() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 25: opx                      ###################
    '#############################################################################
    Private Shared Function step_25() As Boolean
        For Each device In ALL_Camera
            ' opx is the object-side width imaged onto the full sensor: sensor width over scale,
            ' e.g. 8.8 / 0.088 = 100. Step 26 does the same for height.
            Camera(device.id, 19) = ALL_Camera(device.id).device_w / Camera(device.id, 0)
        Next
        If step_26() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 26: opy                      ###################
    '#############################################################################
    Private Shared Function step_26() As Boolean
        For Each device In ALL_Camera
            Camera(device.id, 20) = ALL_Camera(device.id).device_h / Camera(device.id, 0)
        Next
        If step_27() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 27: p                        ###################
    '#############################################################################
    Private Shared Function step_27() As Boolean
        For Each device In ALL_Camera
            ' Gives horizontal pixels per object unit, e.g. 2000 / 100 = 20. Unlike column 18,
            ' this always uses the width axis.
            Camera(device.id, 21) = ALL_Camera(device.id).resolution_x_w / Camera(device.id, 19)
        Next
        If step_28() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            Step 28: opx_solid_max            ###################
    '#############################################################################
    Private Shared Function step_28() As Boolean
        For Each device In ALL_Camera
            ' Inverts p to get the object size covered by one pixel, e.g. 1 / 20 = 0.05. A zero p
            ' gives Infinity.
            Camera(device.id, 22) = 1 / Camera(device.id, 21)
        Next
        If finish() = True Then
            Return True
        Else
            Return False
        End If
    End Function
    '#############################################################################
    '############            End of Calculation                ###################
    '#############################################################################
    Private Shared Function finish() As Boolean
        ' This is the last step, and its constant True travels back through every step to start.
        Memory.MemoryFlush("")
        Return True
    End Function

End Class
