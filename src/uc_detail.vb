' Serves as a base user control for detail views that edit records through a LINQ to SQL
' PersonenDataContext, with most steps left as overridable hooks for derived views. Setting id
' drives loading: zero clears and disables the controls, and any other value runs DataToForm,
' which enables the controls, sets tooltips and bindings, then initialises and fills the unbound
' controls. Add and Copy run a similar sequence for a new record while id stays zero. Delete, Undo
' and IsDirty all work on the pending changes of the shared db context.
Imports System.Data.Linq

Public Class uc_detail
    ''' <summary>
    ''' ResetDataContext replaces this instance during Undo, so entities or bindings taken from the
    ''' old instance no longer track changes after that.
    ''' </summary>
    Public db As New PersonenDataContext
    Private _id As Integer
    Private _nodetext As String
    Private _ttText As String
    ''' <summary>
    ''' Set by a derived DeleteExisting to stop Delete before it submits; Delete clears it before
    ''' each call.
    ''' </summary>
    Public DBError As Boolean = False

    ''' <summary>
    ''' Zero stands for no loaded record. Setting this property reloads the form at once, while
    ''' SetID stores a value without any of this.
    ''' </summary>
    Public Overridable Property id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
            If _id = 0 Then
                Call ClearForm()
                Enable(False)
            Else
                Call DataToForm()
            End If
        End Set
    End Property
    Sub DataToForm()
        Enable(True)
        Call SetToolTipps()
        Call SetBindings()
        ' When DataToForm runs while id is still zero, only the bindings are set; InitControl and
        ' FillUnboundControls run only for a loaded record.
        If _id <> 0 Then
            Call InitControl()
            Call FillUnboundControls()
        End If
    End Sub
    ''' <summary>
    ''' Unlike DataToForm, fills unbound controls before InitControl, and SetDefaults runs after the
    ''' add bindings and unbound fills but before InitControl.
    ''' </summary>
    Public Overridable Sub Add()
        Enable(True)
        Call SetAddBindings()
        Call SetToolTipps()
        Call FillUnboundControls()
        Call SetDefaults()
        Call InitControl()
    End Sub
    Public Overridable Sub SetAddBindings()

    End Sub
    Public Overridable Sub SetDefaults()
    End Sub
    Public Overridable Sub Copy(ByVal oldid As Integer)
        Enable(True)
        Call SetToolTipps()
        Call FillUnboundControls()
        Call SetDefaults()
        Call InitControl()
    End Sub
    Public Overridable Function Delete() As Boolean
        Delete = False
        ' Zero means an unsaved record being entered, so the question is whether to cancel the
        ' entry. DeleteAdded is left to the derived view, and whatever changes remain are then
        ' submitted.
        If id = 0 Then ' Erfassen
            Dim AWT As String = "Erfassung abbrechen?"
            If ahoTools.msg(ahoTools.DialogArt.Nachfrage_Ja_Nein, AWT) = MsgBoxResult.Yes Then
                Call DeleteAdded()
                Try
                    db.SubmitChanges()
                    Enable(False)
                    Delete = True
                    ahoTools.ResetControlErrors()

                Catch ex As Exception
                    ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Erfassen konnte nicht abgerochen werden: " & ex.Message)
                    Delete = False
                End Try
            End If
        Else
            If ahoTools.msg(ahoTools.DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes Then
                ' A view whose DeleteExisting refuses or fails the delete sets DBError; nothing is
                ' submitted then.
                DBError = False
                Call DeleteExisting()
                If DBError Then Exit Function
                Try
                    db.SubmitChanges()
                    Delete = True
                Catch ex As Exception
                    ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Es tut uns leid, diese Daten werden bereits an anderer Stelle verwendet und können nicht mehr gelöscht werden.")
                    ' Replaces the context's current values with the database values and takes back
                    ' the pending deletes, so a failed delete is not retried on the next submit.
                    db.ChangeConflicts.ResolveAll(RefreshMode.OverwriteCurrentValues)
                    For Each entity As Object In db.GetChangeSet.Deletes
                        db.GetTable(entity.GetType).InsertOnSubmit(entity)
                    Next
                    Delete = False
                End Try
            End If
        End If
    End Function
    Public Overridable Function IsChildListeDirty() As Boolean
    End Function
    Public Overridable Function IsUngebundeneElementeDirty() As Boolean

    End Function
    Public Overridable Sub DeleteAdded()
    End Sub
    Public Overridable Sub DeleteExisting()
    End Sub
    Sub SetID(ByVal Value As Integer)
        _id = Value
    End Sub

    Public Overridable Sub save()
    End Sub
    Public Overridable Sub ClearForm()
    End Sub
    Public Overridable Sub ResetDataContext()
        db = New PersonenDataContext
    End Sub
    ''' <summary>
    ''' Counts updates, plus inserts unless InsertsCount is False. For example, 0 updates and 2
    ''' inserts makes the view dirty with the default, but with InsertsCount False the result falls
    ''' back to the child-list and unbound hooks. If db is Nothing or reading the change set throws,
    ''' the getter ends without Return and yields False.
    ''' </summary>
    Public Overridable ReadOnly Property IsDirty(Optional ByVal InsertsCount As Boolean = True) As Boolean
        Get
            Dim dirty As Boolean = False
            Try
                If Not (db Is Nothing) Then
                    Dim cs As ChangeSet = db.GetChangeSet
                    Dim Count As Integer = 0
                    Count = cs.Updates.Count
                    If InsertsCount Then Count += cs.Inserts.Count
                    If Count > 0 Then
                        dirty = True
                    Else
                        dirty = IsChildListeDirty()
                        If Not dirty Then
                            dirty = IsUngebundeneElementeDirty()
                        End If
                    End If
                    Return dirty
                End If
            Catch ex As Exception
            End Try
        End Get
    End Property
    Public Overridable ReadOnly Property node_text() As String
        Get
            Return _nodetext
        End Get
    End Property
    Public Overridable ReadOnly Property ttText() As String
        Get
            Return _ttText
        End Get
    End Property
    Private Sub ucdetail_load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub
    ''' <summary>
    ''' Disposing drops the pending changes, a fresh context is created, and SetBindings rebinds the
    ''' controls to it; nothing is submitted.
    ''' </summary>
    Public Overridable Sub Undo()
        If ahoTools.msg(ahoTools.DialogArt.Sicherheitsnachfrage_Ja_Nein, "Wollen Sie wirklich alle Änderungen verwerfen?") = MsgBoxResult.Yes Then
            Call Me.db.Dispose()
            Call ResetDataContext()
            Call SetBindings()
        End If
    End Sub
    ''' <summary>
    ''' Acts on the direct child controls only; nested controls follow their container's Enabled
    ''' state.
    ''' </summary>
    Public Overridable Sub Enable(ByVal value As Boolean)
        For Each obj In Controls
            obj.Enabled = value
        Next
    End Sub
    ''' <summary>
    ''' locked is set through late binding on each direct child control.
    ''' </summary>
    Public Overridable Sub Lock(ByVal value As Boolean)
        For Each obj In Controls
            obj.locked = value
        Next
    End Sub
    Public Overridable Function CheckFields() As Boolean
        Return True
    End Function
    Public Overridable Sub SetBindings()
    End Sub
    Public Overridable Sub SetToolTipps()
    End Sub
    Public Overridable Sub FillUnboundControls()
    End Sub
    Public Overridable Sub InitControl()
    End Sub
    ''' <summary>
    ''' The formatting and context steps run before the base handler, and the list step runs after
    ''' it, once BindingContext holds the new context.
    ''' </summary>
    Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
        ' For Mono, whose Binding constructor drops formattingEnabled and leaves designer-set bindings unbound: see MonoBindings.
        MonoBindings.EnableFormatting(Me)
        MonoBindings.ConnectToContext(Me)
        MyBase.OnBindingContextChanged(e)
        ' Mono: the pick lists on it get its binding context, see MonoBindings.ConnectLists.
        MonoBindings.ConnectLists(Me, BindingContext)
    End Sub

End Class
