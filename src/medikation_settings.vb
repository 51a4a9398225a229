''' <summary>
''' Provides the medication screens' shared helpers: four grid cell styles filled in by
''' SetMedikationsStyles, modal dialogs for indications and applications, and locking of medication
''' text boxes for users who are not doctors. The two dialog helpers hand the caller's BindingSource
''' to the form, so the dialog and the caller work on the same list and current position. SetMedLock
''' reuses one module-level ToolTip for every text box it touches. The lock tooltip text comes from
''' Medikament_Locktext.
''' </summary>
Module medikation_settings

    ''' <summary>
    ''' As New on a multi-variable declaration gives each name its own instance. They stay empty
    ''' until SetMedikationsStyles runs, so call it before a grid uses them.
    ''' </summary>
    Public dgvMedikamentDefaultStyle, _
            dgvMedikamentCautionStyle, _
            dgvMedikamentAlternatingStyle, _
            dgvMedikamentHeaderStyle As New DataGridViewCellStyle
    Public bgColorMedikament As Color = Color.FromArgb(224, 224, 224)
    ''' <summary>
    ''' One ToolTip is shared by every SetMedLock call, so its ShowAlways and balloon settings apply
    ''' to all text boxes it has been attached to.
    ''' </summary>
    Dim tt As ToolTip = New ToolTip()

    Public Sub SetMedikationsStyles()

        With dgvMedikamentDefaultStyle
            .Alignment = DataGridViewContentAlignment.MiddleLeft
            .BackColor = System.Drawing.Color.Ivory
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = System.Drawing.Color.Black
            .SelectionBackColor = System.Drawing.Color.Tan
            .SelectionForeColor = System.Drawing.Color.Black
            ' Cells stay on one line, while the header style below wraps so long column titles fit
            ' the small font.
            .WrapMode = DataGridViewTriState.[False]
        End With

        With dgvMedikamentCautionStyle
            .Alignment = DataGridViewContentAlignment.MiddleLeft
            .BackColor = Color.IndianRed
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = System.Drawing.Color.Black
            .SelectionBackColor = System.Drawing.Color.Maroon
            .SelectionForeColor = System.Drawing.Color.White
            .WrapMode = DataGridViewTriState.[False]
        End With

        With dgvMedikamentAlternatingStyle
            .BackColor = Color.Cornsilk
            .ForeColor = Color.Black
            .SelectionBackColor = Color.Tan
            .SelectionForeColor = Color.Black
        End With

        With dgvMedikamentHeaderStyle
            .Alignment = DataGridViewContentAlignment.MiddleLeft
            .BackColor = Color.Moccasin
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = System.Drawing.Color.Black
            .SelectionBackColor = System.Drawing.Color.Maroon
            .SelectionForeColor = System.Drawing.Color.White
            .WrapMode = DataGridViewTriState.[True]
        End With
    End Sub

    ''' <summary>
    ''' The dialog gets the caller's own BindingSource, so moving or editing in the dialog changes
    ''' the caller's current record too. actPos keeps the position the dialog opened on.
    ''' </summary>
    Public Sub ShowIndikationen(ByRef BindingSource As System.Windows.Forms.BindingSource)

        Dim frm As fIndikationen = New fIndikationen

        With frm
            .actPos = BindingSource.Position
            .TblIndikationenBindingSource = BindingSource
            .dgvIndikationen.DataSource = BindingSource
            .TblIndikationenBindingNavigator.BindingSource = .TblIndikationenBindingSource
            .ShowItems(False)
            .ShowDialog()
        End With

        ' A form shown with ShowDialog is not disposed when it closes, so it is released here
        ' after it returns.
        frm.Dispose()
        frm = Nothing

    End Sub

    ''' <summary>
    ''' Works the same way as ShowIndikationen, for the applications table and form.
    ''' </summary>
    Public Sub ShowApplikationen(ByRef BindingSource As System.Windows.Forms.BindingSource)
        Dim frm As fApplikationen = New fApplikationen

        With frm
            .actPos = BindingSource.Position
            .TblApplikationenBindingSource = BindingSource
            .dgvApplikationen.DataSource = BindingSource
            .TblApplikationenBindingNavigator.BindingSource = .TblApplikationenBindingSource
            .ShowItems(False)
            .ShowDialog()
        End With

        frm.Dispose()
        frm = Nothing
    End Sub


    '-------------------------------------------------------------------------------------------------------------
    ' ändert Medikament oder Generikum sperren:
    '-------------------------------------------------------------------------------------------------------------
    Public Sub SetMedLock(ByVal textboxes() As TextBox, ByVal UnLock As Boolean)

        For Each t As TextBox In textboxes

            ' Unlocking always clears the tooltip and allows editing. Locking only acts for
            ' non-doctors, so for a doctor a lock request leaves each box's ReadOnly state as it
            ' was.
            If UnLock Then
                With tt
                    .ShowAlways = False
                    .SetToolTip(t, "")
                End With
                t.ReadOnly = False

            Else

                If Not PallicareUser.UserIstArzt Then
                    t.ReadOnly = True

                    With tt
                        .IsBalloon = True
                        .UseAnimation = True
                        .UseFading = True
                        .ShowAlways = True
                        ' 15000 ms keeps the three-line message visible for 15 seconds.
                        .AutoPopDelay = 15000
                        .SetToolTip(t, Medikament_Locktext)
                    End With
                End If

            End If

        Next

    End Sub

    Public Sub SetMediToolTipps(ByRef btnRoteListe As Control, ByRef btnIndikation As Control, ByRef btnApplikation As Control)
        ' A new ToolTip is created on each call, unlike the shared one used for locking.
        Dim TT As New ToolTip With {.IsBalloon = True, _
                                    .UseAnimation = True, _
                                    .UseFading = True}


        With TT
            .SetToolTip(btnRoteListe, "Direkt zur Roten Liste Light")
            .SetToolTip(btnIndikation, "Direkt zu den Indikationen")
            .SetToolTip(btnApplikation, "Direkt zu den Applikationen")
        End With

    End Sub

    ''' <summary>
    ''' The message is built again on each read: three sentences joined by CR/LF, shown as the lock
    ''' tooltip.
    ''' </summary>
    ReadOnly Property Medikament_Locktext() As String
        Get
            Medikament_Locktext = "Sorry, Sie haben nicht die Berechtigung, das Medikament oder das Generikum zu ändern." & vbCrLf & _
                                  "Setzen Sie bitte die Dosis auf 0 und legen eine neues Medikament an." & vbCrLf & _
                                  "Nur so kann eine Arzt die entsprechenden Genehmigungen nachvollziehbar erteilen. Danke"
        End Get
    End Property


End Module
