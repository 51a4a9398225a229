Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwLeistungslisteDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMitarbeiterTitelNull()
            Me(Me.tableviwLeistungslisteDetail.MitarbeiterTitelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMitarbeiterZunameNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.MitarbeiterZunameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMitarbeiterZunameNull()
            Me(Me.tableviwLeistungslisteDetail.MitarbeiterZunameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMitarbeiterVornameNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.MitarbeiterVornameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMitarbeiterVornameNull()
            Me(Me.tableviwLeistungslisteDetail.MitarbeiterVornameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslsttextNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.lsttextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlsttextNull()
            Me(Me.tableviwLeistungslisteDetail.lsttextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvlfIstRufBereitschaftNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.vlfIstRufBereitschaftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvlfIstRufBereitschaftNull()
            Me(Me.tableviwLeistungslisteDetail.vlfIstRufBereitschaftColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwLeistungslisteDetailRufbereitschaftRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwLeistungslisteDetailRufbereitschaft As viwLeistungslisteDetailRufbereitschaftDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwLeistungslisteDetailRufbereitschaft = CType(Me.Table,viwLeistungslisteDetailRufbereitschaftDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patid() As Integer
            Get
                Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patNummer() As String
            Get
                Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patNummerColumn),String)
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patIstWeiblich() As Boolean
            Get
                Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patIstWeiblichColumn),Boolean)
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patIstWeiblichColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patGeburtstag() As Date
            Get
                Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patGeburtstagColumn),Date)
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patGeburtstagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patErstkontakt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patErstkontaktColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patErstkontakt in Tabelle viwLeistungslisteDetailRufberei"& _ 
                            "tschaft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patErstkontaktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pataktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.pataktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pataktiv in Tabelle viwLeistungslisteDetailRufbereitschaft"& _ 
                            " ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.pataktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patVersichertennummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patVersichertennummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patVersichertennummer in Tabelle viwLeistungslisteDetailRuf"& _ 
                            "bereitschaft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patVersichertennummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KV() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.KVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KV in Tabelle viwLeistungslisteDetailRufbereitschaft ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.KVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatientZuname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientZunameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientZuname in Tabelle viwLeistungslisteDetailRufbereitsc"& _ 
                            "haft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientZunameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatientVorname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientVornameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientVorname in Tabelle viwLeistungslisteDetailRufbereitsc"& _ 
                            "haft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientVornameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatientStrasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientStrasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientStrasse in Tabelle viwLeistungslisteDetailRufbereitsc"& _ 
                            "haft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientStrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatientPLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientPLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientPLZ in Tabelle viwLeistungslisteDetailRufbereitschaf"& _ 
                            "t ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientPLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatientOrt() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientOrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientOrt in Tabelle viwLeistungslisteDetailRufbereitschaft"& _ 
                            " ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientOrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vlfDatumVon() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfDatumVonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfDatumVon in Tabelle viwLeistungslisteDetailRufbereitscha"& _ 
                            "ft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfDatumVonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vlfDatumBis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfDatumBisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfDatumBis in Tabelle viwLeistungslisteDetailRufbereitscha"& _ 
                            "ft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfDatumBisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vlfZeitPatient() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitPatientColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfZeitPatient in Tabelle viwLeistungslisteDetailRufbereitsc"& _ 
                            "haft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitPatientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vlfZeitAngehoerige() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitAngehoerigeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfZeitAngehoerige in Tabelle viwLeistungslisteDetailRufber"& _ 
                            "eitschaft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitAngehoerigeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vlfZeitSystemisch() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitSystemischColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfZeitSystemisch in Tabelle viwLeistungslisteDetailRufbere"& _ 
                            "itschaft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitSystemischColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vlfBeschreibung() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfBeschreibungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfBeschreibung in Tabelle viwLeistungslisteDetailRufbereits"& _ 
                            "chaft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfBeschreibungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vlfFahrtZeit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfFahrtZeitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfFahrtZeit in Tabelle viwLeistungslisteDetailRufbereitscha"& _ 
                            "ft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfFahrtZeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vlfKilometer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfKilometerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfKilometer in Tabelle viwLeistungslisteDetailRufbereitscha"& _ 
                            "ft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfKilometerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vlfHausbesuch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfHausbesuchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfHausbesuch in Tabelle viwLeistungslisteDetailRufbereitsc"& _ 
                            "haft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfHausbesuchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatientTitel() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientTitelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientTitel in Tabelle viwLeistungslisteDetailRufbereitscha"& _ 
                            "ft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientTitelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MitarbeiterTitel() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterTitelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MitarbeiterTitel in Tabelle viwLeistungslisteDetailRufberei"& _ 
                            "tschaft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterTitelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MitarbeiterZuname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterZunameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MitarbeiterZuname in Tabelle viwLeistungslisteDetailRufbere"& _ 
                            "itschaft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterZunameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MitarbeiterVorname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterVornameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MitarbeiterVorname in Tabelle viwLeistungslisteDetailRufbe"& _ 
                            "reitschaft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterVornameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lsttext() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.lsttextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lsttext in Tabelle viwLeistungslisteDetailRufbereitschaft is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.lsttextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vlfIstRufBereitschaft() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfIstRufBereitschaftColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfIstRufBereitschaft in Tabelle viwLeistungslisteDetailRuf"& _ 
                            "bereitschaft ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfIstRufBereitschaftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatErstkontaktNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.patErstkontaktColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatErstkontaktNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patErstkontaktColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspataktivNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.pataktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpataktivNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.pataktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatVersichertennummerNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.patVersichertennummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatVersichertennummerNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.patVersichertennummerColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
