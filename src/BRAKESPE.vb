Option Strict Off
Option Explicit On
Module BRAKESPE
    '-------------------------------------------------------------------------------
    '
    '   File: brakespe.bas
    '
    '-------------------------------------------------------------------------------

    Public Sub subchkLKV_Click()
    End Sub

    Public Sub subFillText_BrakeSpec()
        ' Purpose : subFills the button controls to hold the correct text according to the requested language

        frmBrakeSpec.DefInstance.cmdPrint.Text = globarrstrInfoTexts(61)
        frmBrakeSpec.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)

        frmBrakeSpec.DefInstance.lblInfo.Text = globarrstrInfoTexts(124)
        frmBrakeSpec.DefInstance.lblHeader.Text = globarrstrInfoTexts(132)
        frmBrakeSpec.DefInstance.lblDate.Text = globarrstrInfoTexts(114)
        frmBrakeSpec.DefInstance.lblDistrict.Text = globarrstrInfoTexts(125)
        frmBrakeSpec.DefInstance.lblCustomer.Text = globarrstrInfoTexts(126)
        frmBrakeSpec.DefInstance.lblIssuer.Text = globarrstrInfoTexts(127)
        ' Vehicle and trailer share indexes 105, 128 and 129, so both frames get the same labels.
        frmBrakeSpec.DefInstance.lblRegNo.Text = UCase(globarrstrInfoTexts(105))
        frmBrakeSpec.DefInstance.lblChassino.Text = globarrstrInfoTexts(128)
        frmBrakeSpec.DefInstance.lblRegNoTra.Text = UCase(globarrstrInfoTexts(105))
        frmBrakeSpec.DefInstance.lblChassinoTra.Text = globarrstrInfoTexts(128)
        frmBrakeSpec.DefInstance.chkLKV.Text = globarrstrInfoTexts(129)
        frmBrakeSpec.DefInstance.chkLKVTra.Text = globarrstrInfoTexts(129)
        frmBrakeSpec.DefInstance.chkRvent.Text = globarrstrInfoTexts(130)
        frmBrakeSpec.DefInstance.chkPilot.Text = globarrstrInfoTexts(131)
        frmBrakeSpec.DefInstance.frVehicle.Text = globarrstrInfoTexts(2)
        frmBrakeSpec.DefInstance.frTrailer.Text = globarrstrInfoTexts(3)
    End Sub

    Public Sub subFillText_PrintBrake()
        ' Purpose : subFills the button controls to hold the correct text according to the requested language

        frmPrintBrSpec.DefInstance.lblHeader.Text = globarrstrInfoTexts(132)
        frmPrintBrSpec.DefInstance.fraMessage.Text = globarrstrInfoTexts(123)
        frmPrintBrSpec.DefInstance.lblInfo.Text = globarrstrInfoTexts(7)
        frmPrintBrSpec.DefInstance.cmdYes.Text = globarrstrInfoTexts(89)
        frmPrintBrSpec.DefInstance.cmdNo.Text = globarrstrInfoTexts(90)
    End Sub

    Public Sub subNO_PrintBrakeSpec()
        'Purpose : no press on cmdNo, wriggle away printing sub and go else
        If globn_SavePrint <> 0 Then
            frmPrintBrSpec.DefInstance.Hide()
            frmBromSta.DefInstance.Show()
        Else
            ' With globn_SavePrint zero, both forms are hidden and End stops the program at once,
            ' so no code after this call runs.
            frmPrintBrSpec.DefInstance.Hide()
            frmBromSta.DefInstance.Hide()
            End
        End If
    End Sub

    ''' <summary>
    ''' Resets both numbers to 1 and fills the confirmation texts before frmPrintBrSpec is shown.
    ''' </summary>
    Public Sub subPrint_BrakeSpec()
        nSaveVehicleNo = 1 'set level for today
        nSaveTrailerNo = 1 'set level for today
        Cursor.Current = Cursors.WaitCursor
        subFillText_PrintBrake()
        frmPrintBrSpec.DefInstance.Show()
        Cursor.Current = Cursors.Default
        frmBromSta.DefInstance.Hide()
    End Sub

    Public Sub subPrintSpec_Click()
        'purpose: print the brake specification
        Dim PrintM_Spec As New clsPrint

        ' Both branches print the same way; globn_SavePrint only decides whether the main form is
        ' shown again afterward.
        If globn_SavePrint <> 0 Then
            Cursor.Current = Cursors.WaitCursor
            ' Parentheses pass copies of the registration numbers, so the print call cannot change
            ' globstrRegNo or globstrRegNo_Tra.
            Call PrintM_Spec.subPrintMain_Spec((globstrRegNo), (globstrRegNo_Tra))
            Cursor.Current = Cursors.Default
            frmBrakeSpec.DefInstance.Hide()
            frmBromSta.DefInstance.Show()
        Else
            Cursor.Current = Cursors.WaitCursor
            Call PrintM_Spec.subPrintMain_Spec((globstrRegNo), (globstrRegNo_Tra))
            Cursor.Current = Cursors.Default
            frmBrakeSpec.DefInstance.Hide()
            frmBromSta.DefInstance.Hide()
            ' The program is being left and no form is shown any more, so it ends here, as
            ' subNO_PrintBrakeSpec does.
            End
        End If
    End Sub

    Public Sub subYes_PrintBrakeSpec()
        'purpose : Opens subFill the brake specification form and readys it for typing
        Cursor.Current = Cursors.WaitCursor

        ' Today has no time part, so the box gets only the date, in the current culture's format.
        frmBrakeSpec.DefInstance.tbDate.Text = CStr(Today)

        frmBrakeSpec.DefInstance.tbRegNo.Text = globstrRegNo
        frmBrakeSpec.DefInstance.tbRegNoTra.Text = globstrRegNo_Tra
        subFillText_BrakeSpec()
        Cursor.Current = Cursors.Default

        frmBrakeSpec.DefInstance.Show()
        ' Focus is set after Show because a control on a hidden form cannot take focus.
        frmBrakeSpec.DefInstance.tbDistrict.Focus()

        frmPrintBrSpec.DefInstance.Hide()
    End Sub

End Module
