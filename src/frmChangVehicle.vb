' A menu form that sends the axle and weight buttons to separate change routines and hides itself
' on exit. As focus enters each control, lblInfo shows the matching entry of globarrstrInfoTexts.
' Callers reach the form through the shared DefInstance property.
Option Strict Off
Option Explicit On

imports System.Windows.Forms.Form
Imports System.Windows.Forms

Friend Class frmChangVehicle
    Inherits System.Windows.Forms.Form

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmChangVehicle
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Builds a new form when none exists or the stored one was disposed, so a hidden form is
    ''' reused and a closed one replaced.
    ''' </summary>
    Public Shared Property DefInstance() As frmChangVehicle
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' Stays true only while the constructor runs.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmChangVehicle()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmChangVehicle)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub cmdAxle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAxle.Click
        subChang_Axle_Veh()
    End Sub


    Private Sub cmdAxle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAxle.Enter
        lblInfo.Text = globarrstrInfoTexts(100)
    End Sub


    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Hiding keeps the form undisposed, so DefInstance returns this same form next time;
        ' DoEvents lets pending messages, such as the repaint, run first.
        Me.Hide()
        Application.DoEvents()
    End Sub


    Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
        lblInfo.Text = globarrstrInfoTexts(8)
    End Sub


    Private Sub cmdWeight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWeight.Click
        subChang_Weight_Veh()
    End Sub


    Private Sub cmdWeight_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWeight.Enter
        lblInfo.Text = globarrstrInfoTexts(99)
    End Sub


    Private Sub frmChangVehicle_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        lblInfo.Text = globarrstrInfoTexts(8)
        subExit_Click_ChangVeh()
    End Sub


    Private Sub lstAxle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstAxle.Enter
        ' Writes through DefInstance, so the text goes to the shared instance's label.
        frmChangVehicle.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
    End Sub
End Class
