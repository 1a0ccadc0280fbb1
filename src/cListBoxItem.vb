''' <summary>
''' Provides shared helpers for forms: centering a form on the screen, scaling a form's layout and
''' fonts to the screen, a list entry that pairs a number with display text, fixed-width string
''' padding, and showing modal dialogs. subResizeForm works out a horizontal factor and a vertical
''' factor from system metrics and applies them to the form and to controls nested up to five levels
''' deep. Only after all fonts are scaled does it call subFitListRows, so row heights follow the new
''' fonts. subShowDialog records which forms are enabled and which form lies beneath, attaches
''' subEnableShown while the dialog is open, then restores those forms. Each resize also sets
''' nScreen.
''' </summary>
Module UTIL

    ''' <summary>
    ''' Centers the form using the height and width passed in, not the form's own size. For example,
    ''' a 768-high screen with iScrnHght 600 gives Top = (768 - 600) / 2 = 84. The Double quotient
    ''' is rounded when it is assigned to the Integer Top and Left properties.
    ''' </summary>
    Public Sub subCntrScrn(ByRef sFrm As System.Windows.Forms.Form, ByVal iScrnHght As Short, ByVal iScrnWdth As Short)
        With sFrm
            .Top = (Screen.PrimaryScreen.Bounds.Height - iScrnHght) / 2
            .Left = (Screen.PrimaryScreen.Bounds.Width - iScrnWdth) / 2
            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Holds an integer key together with display text. A ListBox or ComboBox that is given these
    ''' objects shows ItemValue, through ToString, and the caller reads ItemData back from the
    ''' selected item.
    ''' </summary>
    Public Class cListBoxItem

        Private m_ItemData As Integer
        Private m_ItemValue As String

        Public Property ItemData() As Integer
            Get
                ItemData = m_ItemData
            End Get
            Set(ByVal value As Integer)
                m_ItemData = value
            End Set
        End Property

        Public Property ItemValue() As String
            Get
                ItemValue = m_ItemValue
            End Get
            Set(ByVal value As String)
                m_ItemValue = value
            End Set
        End Property

        ''' <summary>
        ''' Goes through the property setters, so the fields are set exactly as a later assignment
        ''' to ItemData or ItemValue would set them.
        ''' </summary>
        Public Sub New(ByVal NewItem As Integer, ByVal NewValue As String)
            Me.ItemData = NewItem
            Me.ItemValue = NewValue
        End Sub

        ''' <summary>
        ''' List controls call ToString to get the text they display, so each entry appears as its
        ''' ItemValue.
        ''' </summary>
        Public Overrides Function ToString() As String
            ToString = Me.ItemValue
        End Function

    End Class

    ''' <summary>
    ''' Errors in any statement are skipped and the next statement runs. A control whose SetBounds
    ''' or Font assignment throws is therefore left partly scaled, and the remaining controls are
    ''' still processed.
    ''' </summary>
    Public Sub subResizeForm(ByRef frmForm As Form, ByRef sFormName As String)
        On Error Resume Next

        Dim nMainCounter As Short, mCounter As Short
        Dim c As Single, d As Single

        ' c scales horizontal values (Left, Width) and d scales vertical values (Top, Height, font
        ' size). If the first metric returns 1280, then c = 1280 / 640 = 2, and a control at Left
        ' 10 with Width 100 becomes Left 20 with Width 200.
        c = GetSystemMetrics(16) / 640
        d = GetSystemMetrics(17) / 480

        ' nScreen becomes 2 above 1000, 1 above 780 and 0 otherwise. For example, 1024 gives 2,
        ' 800 gives 1 and 640 gives 0.
        If (GetSystemMetrics(SM_CXSCREEN) > 1000) Then
            nScreen = 2
        ElseIf (GetSystemMetrics(SM_CXSCREEN) > 780) Then
            nScreen = 1
        Else
            nScreen = 0
        End If

        ' A maximized or minimized form keeps its size. Only its controls are scaled.
        If frmForm.WindowState = FormWindowState.Normal Then
            ' CShort overflows when the product goes above 32767. On Error Resume Next skips the
            ' assignment, so that dimension keeps its old value.
            frmForm.Width = CShort(frmForm.Width * c)
            frmForm.Height = CShort(frmForm.Height * d)
        End If

        ' Each level scales its children first and then the control itself, down to five levels.
        ' Controls nested deeper than that are neither moved nor refitted. The Single products are
        ' rounded to Integer with banker's rounding, so 15 * 1.5 = 22.5 becomes 22.
        For nMainCounter = 0 To frmForm.Controls.Count - 1        'Controls for frmMain
            If frmForm.Controls(nMainCounter).Controls.Count > 0 Then

                For mCounter = 0 To frmForm.Controls(nMainCounter).Controls.Count - 1      'Controls for GBox
                    If frmForm.Controls(nMainCounter).Controls(mCounter).Controls.Count > 0 Then

                        For iCounter As Short = 0 To frmForm.Controls(nMainCounter).Controls(mCounter).Controls.Count - 1
                            If frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls.Count > 0 Then

                                For jCounter As Short = 0 To frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls.Count - 1
                                    If frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls.Count > 0 Then

                                        For kCounter As Short = 0 To frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls.Count - 1

                                            ' Buttons always get a bold font, whether or not they
                                            ' were bold before. Other controls keep only bold or
                                            ' regular, so italic and underline styles are lost at
                                            ' every level.
                                            If TypeOf frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter) Is System.Windows.Forms.Button Then
                                                With frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter)
                                                    .SetBounds(frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Left * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Top * d, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Width * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Height * d)
                                                End With

                                                frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Font.Size * d, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

                                            Else
                                                frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).SetBounds(frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Left * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Top * d, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Width * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Height * d)
                                                If frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Font.Bold Then
                                                    frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Font.Size * d, FontStyle.Bold)
                                                Else
                                                    frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Controls(kCounter).Font.Size * d)
                                                End If
                                            End If

                                        Next kCounter

                                    End If

                                    If TypeOf frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter) Is System.Windows.Forms.Button Then
                                        With frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter)
                                            .SetBounds(frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Left * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Top * d, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Width * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Height * d)
                                        End With

                                        frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Font.Size * d, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

                                    Else
                                        frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).SetBounds(frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Left * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Top * d, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Width * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Height * d)
                                        If frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Font.Bold Then
                                            frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Font.Size * d, FontStyle.Bold)
                                        Else
                                            frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Controls(jCounter).Font.Size * d)
                                        End If
                                    End If

                                Next jCounter

                            End If

                            If TypeOf frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter) Is System.Windows.Forms.Button Then
                                With frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter)
                                    .SetBounds(frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Left * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Top * d, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Width * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Height * d)
                                End With

                                frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Font.Size * d, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

                            Else
                                frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).SetBounds(frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Left * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Top * d, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Width * c, frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Height * d)
                                If frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Font.Bold Then
                                    frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Font.Size * d, FontStyle.Bold)
                                Else
                                    frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Controls(iCounter).Font.Size * d)
                                End If
                            End If

                        Next iCounter

                    End If

                    If TypeOf frmForm.Controls(nMainCounter).Controls(mCounter) Is System.Windows.Forms.Button Then
                        With frmForm.Controls(nMainCounter).Controls(mCounter)
                            .SetBounds(frmForm.Controls(nMainCounter).Controls(mCounter).Left * c, frmForm.Controls(nMainCounter).Controls(mCounter).Top * d, frmForm.Controls(nMainCounter).Controls(mCounter).Width * c, frmForm.Controls(nMainCounter).Controls(mCounter).Height * d)
                        End With

                        frmForm.Controls(nMainCounter).Controls(mCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Font.Size * d, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

                    Else
                        frmForm.Controls(nMainCounter).Controls(mCounter).SetBounds(frmForm.Controls(nMainCounter).Controls(mCounter).Left * c, frmForm.Controls(nMainCounter).Controls(mCounter).Top * d, frmForm.Controls(nMainCounter).Controls(mCounter).Width * c, frmForm.Controls(nMainCounter).Controls(mCounter).Height * d)
                        If frmForm.Controls(nMainCounter).Controls(mCounter).Font.Bold Then
                            frmForm.Controls(nMainCounter).Controls(mCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Font.Size * d, FontStyle.Bold)
                        Else
                            frmForm.Controls(nMainCounter).Controls(mCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Controls(mCounter).Font.Size * d)
                        End If
                    End If

                Next mCounter

            End If

            ' Top-level controls are the only ones checked for the printing-form and CheckBox
            ' cases below. At deeper levels, pictures, panels and check boxes are scaled like
            ' everything else.
            If TypeOf frmForm.Controls(nMainCounter) Is System.Windows.Forms.Button Then
                With frmForm.Controls(nMainCounter)
                    .SetBounds(frmForm.Controls(nMainCounter).Left * c, frmForm.Controls(nMainCounter).Top * d, frmForm.Controls(nMainCounter).Width * c, frmForm.Controls(nMainCounter).Height * d)
                End With

                frmForm.Controls(nMainCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Font.Size * d, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

            ElseIf (TypeOf frmForm.Controls(nMainCounter) Is System.Windows.Forms.PictureBox Or _
                    TypeOf frmForm.Controls(nMainCounter) Is System.Windows.Forms.Panel) And _
                   sFormName = "printing" Then
                'Pictures and panels keep their size on the printing form

            ElseIf TypeOf frmForm.Controls(nMainCounter) Is System.Windows.Forms.CheckBox Then
                ' BoundsSpecified.Location moves only the check box, so the zero width and height
                ' are ignored. The font becomes regular even if it was bold.
                frmForm.Controls(nMainCounter).SetBounds(frmForm.Controls(nMainCounter).Left * c, frmForm.Controls(nMainCounter).Top * d, 0, 0, System.Windows.Forms.BoundsSpecified.Location)
                frmForm.Controls(nMainCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Font.Size * d)

            Else
                frmForm.Controls(nMainCounter).SetBounds(frmForm.Controls(nMainCounter).Left * c, frmForm.Controls(nMainCounter).Top * d, frmForm.Controls(nMainCounter).Width * c, frmForm.Controls(nMainCounter).Height * d)
                If frmForm.Controls(nMainCounter).Font.Bold Then
                    frmForm.Controls(nMainCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Font.Size * d, FontStyle.Bold)
                Else
                    frmForm.Controls(nMainCounter).Font = New Font("Microsoft Sans Serif", frmForm.Controls(nMainCounter).Font.Size * d)
                End If
            End If

        Next nMainCounter

        ' Windows sizes a list's rows to its font, but Mono keeps the designer's ItemHeight, so the
        ' rows of a scaled list are made as tall as its new font.
        subFitListRows(frmForm)

    End Sub

    ''' <summary>
    ''' Recurses through every nesting depth, unlike the five fixed levels above. It must run after
    ''' the fonts are scaled because it copies each list's Font.Height into its ItemHeight.
    ''' </summary>
    Private Sub subFitListRows(ByVal ctlParent As Control)
        For Each ctlChild As Control In ctlParent.Controls
            If TypeOf ctlChild Is ListBox Then CType(ctlChild, ListBox).ItemHeight = ctlChild.Font.Height
            subFitListRows(ctlChild)
        Next
    End Sub



    ''' <summary>
    ''' Truncates or right-pads with spaces to exactly size characters. For example, ("ABCDE", 3)
    ''' gives "ABC" and ("AB", 4) gives "AB" followed by two spaces. Passing Nothing throws at
    ''' PadRight, and a negative size throws in either branch.
    ''' </summary>
    Function FixedLength(ByVal S As String, ByVal size As Integer) As String

        Dim bytes As Long

        bytes = Len(S)
        If bytes > size Then
            FixedLength = Left(S, size)
        Else
            FixedLength = S.PadRight(size)
        End If

    End Function

    ''' <summary>
    ''' Shows a form as a dialog. The dialogs end by hiding themselves, and under Mono that leaves
    ''' the forms the dialog disabled still disabled, so those are enabled again afterwards. Mono
    ''' also disables the hidden forms, the dialog itself too when it was shown before with Show
    ''' (frmBrakeAxle, frmBrakeTra), so the dialog is enabled before it opens and once it shows.
    ''' Windows then activates the form the dialog was opened from (the active one, or the one
    ''' holding the focus where no window manager makes one active); Mono does not raise its
    ''' Activated, so that is raised here.
    ''' </summary>
    Public Sub subShowDialog(ByVal frmForm As Form)
        ' Records the enabled forms before the dialog opens, because ShowDialog disables the
        ' others and only these should be enabled again.
        Dim listEnabled As New List(Of Form)
        Dim frmBeneath As Form = Form.ActiveForm
        For Each frmOpen As Form In Application.OpenForms
            If frmOpen.Enabled Then listEnabled.Add(frmOpen)
            ' When no form is active, the first open form that contains the focus is taken as the
            ' form beneath.
            If frmBeneath Is Nothing AndAlso frmOpen.ContainsFocus Then frmBeneath = frmOpen
        Next
        frmForm.Enabled = True
        ' Adds one handler per call, and the removal after ShowDialog returns keeps later
        ' visibility changes of this form from re-enabling it through this path.
        AddHandler frmForm.VisibleChanged, AddressOf subEnableShown
        ' Blocks until the dialog hides or closes itself.
        frmForm.ShowDialog()
        RemoveHandler frmForm.VisibleChanged, AddressOf subEnableShown
        For Each frmEnabled As Form In listEnabled
            frmEnabled.Enabled = True
        Next
        ' If the form beneath was hidden or closed while the dialog was open, no Activated event
        ' is raised.
        If frmBeneath IsNot Nothing AndAlso frmBeneath.Visible Then
            ' OnActivated is protected, so it is found through reflection with NonPublic and
            ' Instance binding flags. Calling it raises the form's Activated event with empty
            ' event arguments.
            GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frmBeneath, New Object() {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>
    ''' Only reacts when the form becomes visible, so the hide that ends the dialog leaves its
    ''' enabled state unchanged. The sender is converted to Form because this handler is attached
    ''' only to forms in subShowDialog.
    ''' </summary>
    Private Sub subEnableShown(ByVal eventSender As Object, ByVal eventArgs As EventArgs)
        Dim frmShown As Form = eventSender
        If frmShown.Visible Then frmShown.Enabled = True
    End Sub

End Module
