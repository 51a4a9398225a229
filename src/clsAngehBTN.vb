''' <summary>
''' Builds two lists for one patient. The first holds relatives tied to the patient's most recent
''' tblVerordnungsZyklen row, and the second holds active care-network entries tied to the patient
''' directly. Each nested class runs its query in its constructor and wraps every row. If nothing
''' matches, the list stays Nothing. AngehörigeList reads through the shared context, while each
''' BTNeList opens its own.
''' </summary>
Public Class clsAngehBTN
    Enum Way
        Angehörige = 1
        Betreuungsnetz = 2
    End Enum
    ''' <summary>
    ''' One context is shared by GetLastVo and by every AngehörigeList instance.
    ''' </summary>
    Private Shared db As New PersonenDataContext
    ''' <summary>
    ''' Returns the vozID of the patient's cycle with the latest vozDatumBeginn, or 0 when the
    ''' patient has no cycle.
    ''' </summary>
    Private Shared Function GetLastVo(ByVal patID As Integer) As Integer
        Dim loVoID As Integer = 0
        Dim vo = (From vos In db.tblVerordnungsZyklen
            Where vos.voz_patID = patID
            Order By vos.vozDatumBeginn Descending).FirstOrDefault
        If Not vo Is Nothing Then loVoID = vo.vozID
        Return loVoID
    End Function
    Public Class AngehörigeList
        Private _AngLst As ObjectModel.Collection(Of clsAngehoerigenItem)
        Public Sub New(ByVal patID As Integer)
            Dim vo = clsAngehBTN.GetLastVo(patID)
            ' A patient without cycles gives vo = 0, so only relatives whose ang_vozid equals 0
            ' would match.
            Dim ang = (From source In db.tblAngehoerige
                Where source.ang_vozid = vo
                Order By source.tblpersonen.perName1, source.tblpersonen.perName2).ToList
            If ang.Count > 0 Then
                _AngLst = New ObjectModel.Collection(Of clsAngehoerigenItem)
                For Each Angehörige As tblAngehoerige In ang
                    Dim A As New clsAngehoerigenItem(Angehörige)
                    _AngLst.Add(A)
                Next
            End If
        End Sub
        Public ReadOnly Property AngList As ObjectModel.Collection(Of clsAngehoerigenItem)
            Get
                Return _AngLst
            End Get
        End Property
    End Class
    Public Class BTNeList
        Private _BTNLst As ObjectModel.Collection(Of clsBetreuungsNetz)
        Private db As New PersonenDataContext
        Public Sub New(ByVal patid As Integer)
            clsAngehBTN.GetLastVo(patid)
            ' Filters by patient ID and pfdAktiv and sorts by the linked service person's
            ' perName1, then perName2.
            Dim btn = (From source In db.tblBetreuungsnetzPatient
                Where source.pfd_patid = patid And source.pfdAktiv = True
                Order By source.tblfachdienste.tblpersonen.perName1, source.tblfachdienste.tblpersonen.perName2).ToList
            If btn.Count > 0 Then
                _BTNLst = New ObjectModel.Collection(Of clsBetreuungsNetz)
                For Each Angehörige As tblBetreuungsnetzPatient In btn
                    Dim B As New clsBetreuungsNetz(Angehörige)
                    _BTNLst.Add(B)
                Next
            End If
        End Sub
        Public ReadOnly Property BTNList As ObjectModel.Collection(Of clsBetreuungsNetz)
            Get
                Return _BTNLst
            End Get
        End Property
    End Class
End Class
