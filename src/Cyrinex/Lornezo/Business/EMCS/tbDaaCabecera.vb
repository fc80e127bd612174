Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel


Namespace Cyrinex.Lornezo.Business.EMCS

    ''' <summary>
    ''' This is the LINQ to SQL entity for dbo.tbDaaCabecera. Each setter raises PropertyChanging
    ''' and PropertyChanged only when the value actually differs, which lets a DataContext track
    ''' edits without comparing snapshots. IDDaa is both the row identity and the join key for
    ''' lines, transport details, attached documents and control entries.
    ''' </summary>
    <Table([Name]:="dbo.tbDaaCabecera")> _
    Public Class tbDaaCabecera
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' One args instance with an empty property name is shared by every PropertyChanging raise
        ''' in this class, so no setter allocates one. Listeners therefore cannot tell from this
        ''' event which property is about to change. They learn the name only from the
        ''' PropertyChanged raised after the write. LINQ to SQL change tracking uses
        ''' PropertyChanging only as a signal that the entity is about to be modified, so it does
        ''' not need the name.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' When LINQ to SQL builds a header from a query result, it writes this field directly
        ''' through the storage name in the Column attribute. Loading a row therefore runs no setter
        ''' and raises no event. If the field is renamed, that storage string must change with it,
        ''' or the mapping no longer finds the field.
        ''' </summary>
        Private _IDDaa As System.Guid

        ''' <summary>
        ''' A String field starts as Nothing, so a header inserted without a value for NDaa writes
        ''' NULL, not an empty string. Every String field here that is never assigned behaves the
        ''' same way.
        ''' </summary>
        Private _NDaa As String

        Private _IDContador As String

        Private _RegimenFiscal As String

        ''' <summary>
        ''' A Boolean field starts as False. That is also what an insert writes when TestEMCS is
        ''' never set, so the class cannot tell a value that was never set from one set to False on
        ''' purpose.
        ''' </summary>
        Private _TestEMCS As Boolean

        Private _EmisorMensaje As String

        Private _NombreEmisorMensaje As String

        Private _DestinatarioMensaje As String

        ''' <summary>
        ''' A Nullable field starts with HasValue False, so the column receives NULL on insert until
        ''' FechaPreparacion is assigned. Every Nullable field in this class starts the same way.
        ''' </summary>
        Private _FechaPreparacion As System.Nullable(Of Date)

        Private _HoraPreparacion As System.Nullable(Of Date)

        Private _IDMensaje As String

        Private _CMensaje As String

        Private _TipoInformacion As String

        Private _IndicadorPresentacionDiferida As System.Nullable(Of Boolean)

        ''' <summary>
        ''' This field holds 0 until it is assigned. Because 0 is an ordinary Integer value, nothing
        ''' distinguishes a header whose TipoDAA was never set from one set to 0 on purpose.
        ''' </summary>
        Private _TipoDAA As Integer

        Private _TipoEnvioDAA As Integer

        Private _LenguaGruposDatos As String

        Private _CAEDestinatario As String

        Private _Destinatario As String

        Private _DireccionDestinatario As String

        Private _CodPostalDestinatario As String

        Private _PoblacionDestinatario As String

        Private _CAEExpedidor As String

        Private _Expedidor As String

        Private _DireccionExpedidor As String

        Private _CodPostalExpedidor As String

        Private _PoblacionExpedidor As String

        Private _CAELugarDespacho As String

        Private _LugarDespacho As String

        Private _DireccionLugarDespacho As String

        Private _CodPostalLugarDespacho As String

        Private _PoblacionLugarDespacho As String

        Private _CodigoAduanaImportacion As String

        Private _EstadoMiembro As String

        Private _NumeroCertificado As String

        Private _IDCAELugarEntrega As String

        Private _RazonSocialLugarEntrega As String

        Private _DireccionLugarEntrega As String

        Private _CodPostalLugarEntrega As String

        Private _PoblacionLugarEntrega As String

        Private _CodigoAduanaExportacion As String

        Private _CodigoAduanaDespacho As String

        Private _NIFResponsableTransporte As String

        Private _ResponsableTransporte As String

        Private _DireccionResponableTransporte As String

        Private _CodigoPostalResponableTransporte As String

        Private _PoblacionResponableTransporte As String

        Private _NIFTransportista As String

        Private _Transportista As String

        Private _DireccionTransportista As String

        Private _CodigoPostalTransportista As String

        Private _PoblacionTransportista As String

        Private _IDPaisTransportista As String

        Private _DuracionTransporte As String

        ''' <summary>
        ''' Unlike _TipoDAA, this Integer is wrapped in Nullable, so a value that was never set
        ''' reaches the database as NULL rather than 0.
        ''' </summary>
        Private _CodigoTipoDestino As System.Nullable(Of Integer)

        Private _OrganizacionTransporte As String

        Private _IDModoTransporte As String

        Private _CodigoMedioTransporte As String

        Private _InfoExtraMedioTransporte As String

        Private _TipoGarante As String

        Private _CAEGarante As String

        Private _NumeroGarante As String

        Private _Garante As String

        Private _DireccionGarante As String

        Private _CodigoPostalDireccionGarante As String

        Private _PoblacionGarante As String

        Private _NumeroDocumento As String

        Private _FechaDocumento As System.Nullable(Of Date)

        Private _TipoExpedidorDocumento As String

        Private _FechaDespacho As System.Nullable(Of Date)

        Private _HoraDespacho As System.Nullable(Of Date)

        Private _AutCesionInfAgri As System.Nullable(Of Boolean)

        ''' <summary>
        ''' This is the first of nine plain fields with no array or collection behind them. Code
        ''' that walks the import references has to name each of the nine properties, because no
        ''' indexer covers them.
        ''' </summary>
        Private _DuaImportacion01 As String

        Private _DuaImportacion02 As String

        Private _DuaImportacion03 As String

        Private _DuaImportacion04 As String

        Private _DuaImportacion05 As String

        Private _DuaImportacion06 As String

        Private _DuaImportacion07 As String

        Private _DuaImportacion08 As String

        Private _DuaImportacion09 As String

        ''' <summary>
        ''' No method in this class clears the send-state fields as a group. Resetting them means
        ''' assigning Nothing to each property in turn, and each assignment that replaces a value
        ''' raises its own pair of events.
        ''' </summary>
        Private _UltimoMessageIdentifier As String

        Private _UltimoMessageIdentifierCancelacion As String

        Private _UltimoMessageIdentifierPerdidasExcesos As String

        Private _UltimoFicheroEnviado As String

        Private _UltimoFicheroEnviadoCancelacion As String

        Private _UltimoFicheroEnviadoPerdidasExcesos As String

        Private _AadReferenceCode As String

        Private _DateAndTimeOfValidationOfPerdidasExcesos As String

        Private _DateAndTimeOfValidationOfEaad As String

        Private _DateAndTimeOfValidationOfCancellation As String

        Private _CertificadoElectronico As String

        Private _CertificadoElectronicoCancelacion As String

        Private _CertificadoElectronicoPerdidasExcesos As String

        Private _CodigoCancelacion As String

        Private _DescMotivoCancelacion As String

        Private _Garantia As String

        Private _TipoDestinoInterno As String

        Private _NIFDestinatario As String

        Private _TipoOrganismoExento As String

        Private _IDPaisOrganismoExento As String

        Private _CodigoMedioTransporteInterno As String

        Private _UnidadTransporteInterno As String

        Private _IDPaisDetalleTransporte As String

        Private _CodigoAutoridadExpedicion As String

        Private _CodigoAutoridadDestino As String

        Private _CesionInformacion As String

        Private _FechaIntroduccion As System.Nullable(Of Date)

        Private _IDDireccionDestino As System.Nullable(Of Integer)

        Private _IDDireccionEntrega As System.Nullable(Of Integer)

        Private _FechaCreacionAudi As System.Nullable(Of Date)

        Private _FechaModificacionAudi As System.Nullable(Of Date)

        Private _UsuarioAudi As String

        Private _NumeroSecuenciaPerExc As String

        Private _FechaAnalisisPerExc As System.Nullable(Of Date)

        Private _CIFExpedidor As String

        Private _IDPaisDestinatario As String

        Private _ISOPaisDestinatario As String

        Private _ISOPaisOrganismoExento As String

        Private _ISOPaisTransportista As String

        Private _IDTipoDocumento As String

        Private _FechaRecepcion As System.Nullable(Of Date)

        Private _ResultadoRecepcion As String

        Private _InformacionComplementaria As String

        Private _DaaRecepcion As Boolean

        Private _UltimoMessageIdentifierRc As String

        Private _UltimoMessageIdentifierRcCancelacion As String

        Private _UltimoMessageIdentifierRcPerdidasExcesos As String

        Private _UltimoFicheroEnviadoRc As String

        Private _UltimoFicheroEnviadoRcCancelacion As String

        Private _UltimoFicheroEnviadoRcPerdidasExcesos As String

        Private _DateAndTimeOfValidationOfEaadRc As String

        Private _DateAndTimeOfValidationOfCancellationRc As String

        Private _DateAndTimeOfValidationOfPerdidasExcesosRc As String

        Private _CertificadoElectronicoRc As String

        Private _CertificadoElectronicoCancelacionRc As String

        Private _CertificadoElectronicoPerdidasExcesosRc As String

        ''' <summary>
        ''' When the header comes from a DataContext, the rows for this set are fetched from the
        ''' child table the first time it is enumerated, unless the context has already loaded them.
        ''' If that first enumeration happens after the context is disposed, it fails.
        ''' </summary>
        Private _tbDaaLinea As EntitySet(Of tbDaaLinea)

        ''' <summary>
        ''' This field is assigned only in the constructor. Like the other three sets, it is filled
        ''' lazily by a DataContext and is never replaced by the property setter.
        ''' </summary>
        Private _tbDaaDetalleTransporte As EntitySet(Of tbDaaDetalleTransporte)

        ''' <summary>
        ''' This set holds the attached document rows that match on IDDaa. It is created once with
        ''' its callbacks and then kept for the life of the header.
        ''' </summary>
        Private _tbDaaDetalleDocumento As EntitySet(Of tbDaaDetalleDocumento)

        ''' <summary>
        ''' This set holds the control entries that match on IDDaa. It is created once in the
        ''' constructor and reused by the setter through Assign.
        ''' </summary>
        Private _tbDaaControlEMCS As EntitySet(Of tbDaaControlEMCS)

        ''' <summary>
        ''' Each child set receives its attach and detach callbacks here, before any entity can be
        ''' added. Because all four sets are created in the constructor, the association getters
        ''' never return Nothing. A new header starts with all four sets empty.
        ''' </summary>
        Public Sub New()
            ' The base call runs only Object's constructor. Every field other than the four sets
            ' keeps its default value until a setter or LINQ to SQL materialization writes it.
            MyBase.New()
            ' AddressOf binds the callbacks to this instance. A line added to this set therefore
            ' has its back-reference pointed at this header and no other, because the set calls
            ' attach_tbDaaLinea on each add and detach_tbDaaLinea on each remove.
            Me._tbDaaLinea = New EntitySet(Of tbDaaLinea)(AddressOf Me.attach_tbDaaLinea, AddressOf Me.detach_tbDaaLinea)
            ' The transport detail set gets the same wiring. Without these callbacks, adding a
            ' detail would leave its tbDaaCabecera property unset, and the two ends of the
            ' association would disagree.
            Me._tbDaaDetalleTransporte = New EntitySet(Of tbDaaDetalleTransporte)(AddressOf Me.attach_tbDaaDetalleTransporte, AddressOf Me.detach_tbDaaDetalleTransporte)
            ' The attached document set is wired to its own pair of callbacks, so changes to it
            ' never run the callbacks that belong to the line set.
            Me._tbDaaDetalleDocumento = New EntitySet(Of tbDaaDetalleDocumento)(AddressOf Me.attach_tbDaaDetalleDocumento, AddressOf Me.detach_tbDaaDetalleDocumento)
            ' The control entry set is created last. The order of these four statements matters
            ' only in that each must run before anything adds entities to its set.
            Me._tbDaaControlEMCS = New EntitySet(Of tbDaaControlEMCS)(AddressOf Me.attach_tbDaaControlEMCS, AddressOf Me.detach_tbDaaControlEMCS)
        End Sub

        ''' <summary>
        ''' This is the primary key and also the ThisKey of all four child associations. The column
        ''' has no IsDbGenerated flag, so the database does not supply the value and the caller must
        ''' assign a Guid before insert. Once the entity is tracked, LINQ to SQL refuses on submit a
        ''' change to a member that defines identity.
        ''' </summary>
        <Column(storage:="_IDDaa", dbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
        Public Property IDDaa() As System.Guid
            Get
                Return Me._IDDaa
            End Get
            Set(ByVal value As System.Guid)
                ' Guids compare by value, so assigning the value already held raises no events and
                ' leaves the entity unmodified.
                If ((Me._IDDaa = value) _
                            = False) Then
                    ' The order matters. PropertyChanging must be raised before the field is
                    ' written so the tracker can record the state before the change.
                    ' PropertyChanged comes after the write so listeners read the new value. The
                    ' same pattern repeats in every setter.
                    Me.SendPropertyChanging()
                    Me._IDDaa = value
                    Me.SendPropertyChanged("IDDaa")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No Column attribute in this class sets a Name, so each property maps to the column with
        ''' exactly its own name. Renaming a mapped property changes which column it reads and
        ''' writes. The setter does not check length, and the 25-character limit exists only in the
        ''' column.
        ''' </summary>
        <Column(storage:="_NDaa", dbType:="NVarChar(25)")> _
        Public Property NDaa() As String
            Get
                Return Me._NDaa
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals is null-safe, ordinal and case-sensitive. Nothing
                ' equals only Nothing, and a change of letter case alone, such as "abc" to "ABC",
                ' counts as a change and raises both events. Every String property in this class
                ' follows this rule.
                If (String.Equals(Me._NDaa, value) = False) Then
                    ' VB's = operator treats Nothing and "" as equal, but String.Equals does not.
                    ' Assigning "" to a header that holds Nothing therefore raises both events,
                    ' and the row later stores an empty string in place of NULL.
                    Me.SendPropertyChanging()
                    Me._NDaa = value
                    Me.SendPropertyChanged("NDaa")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No Column attribute here sets UpdateCheck, so every mapped column keeps the LINQ to SQL
        ''' default of Always. With no version column in the class, each UPDATE compares the
        ''' original value of IDContador, and of every other column, against the row. If another
        ''' process has changed any of them since the header was loaded, SubmitChanges reports a
        ''' change conflict instead of writing.
        ''' </summary>
        <Column(storage:="_IDContador", dbType:="NVarChar(10)")> _
        Public Property IDContador() As String
            Get
                Return Me._IDContador
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._IDContador, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDContador = value
                    Me.SendPropertyChanged("IDContador")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts any text, with no list of allowed codes and no trimming. A value that
        ''' differs only by trailing spaces, such as "A " after "A", raises a change and is written,
        ''' even though SQL Server's = comparison treats the two as equal.
        ''' </summary>
        <Column(storage:="_RegimenFiscal", dbType:="NVarChar(10)")> _
        Public Property RegimenFiscal() As String
            Get
                Return Me._RegimenFiscal
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._RegimenFiscal, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._RegimenFiscal = value
                    Me.SendPropertyChanged("RegimenFiscal")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A Bit NOT NULL column maps to a plain Boolean. A new instance starts as False, and an
        ''' insert writes False unless the property is set.
        ''' </summary>
        <Column(storage:="_TestEMCS", dbType:="Bit NOT NULL")> _
        Public Property TestEMCS() As Boolean
            Get
                Return Me._TestEMCS
            End Get
            Set(ByVal value As Boolean)
                ' The comparison is on Boolean values. Assigning False to a new header changes
                ' nothing and raises no event, yet the insert still writes False because that is
                ' the field's starting value.
                If ((Me._TestEMCS = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._TestEMCS = value
                    Me.SendPropertyChanged("TestEMCS")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(18) counts UTF-16 code units, which is also what String.Length counts. A check
        ''' of value.Length against 18 before assignment therefore matches the column, and a
        ''' character outside the Basic Multilingual Plane uses two of the 18.
        ''' </summary>
        <Column(storage:="_EmisorMensaje", dbType:="NVarChar(18)")> _
        Public Property EmisorMensaje() As String
            Get
                Return Me._EmisorMensaje
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._EmisorMensaje, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._EmisorMensaje = value
                    Me.SendPropertyChanged("EmisorMensaje")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This column is 600 characters, the same width as Destinatario, Expedidor, LugarDespacho
        ''' and InfoExtraMedioTransporte.
        ''' </summary>
        <Column(storage:="_NombreEmisorMensaje", dbType:="NVarChar(600)")> _
        Public Property NombreEmisorMensaje() As String
            Get
                Return Me._NombreEmisorMensaje
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._NombreEmisorMensaje, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._NombreEmisorMensaje = value
                    Me.SendPropertyChanged("NombreEmisorMensaje")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DestinatarioMensaje is NVarChar(10), while EmisorMensaje is 18. A value that fits the
        ''' sender column may not fit here.
        ''' </summary>
        <Column(storage:="_DestinatarioMensaje", dbType:="NVarChar(10)")> _
        Public Property DestinatarioMensaje() As String
            Get
                Return Me._DestinatarioMensaje
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DestinatarioMensaje, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DestinatarioMensaje = value
                    Me.SendPropertyChanged("DestinatarioMensaje")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The preparation date and time are kept in two separate DateTime columns, and this class
        ''' never combines or trims them. The time part of the date column and the date part of the
        ''' time column keep whatever the caller stored.
        ''' </summary>
        <Column(storage:="_FechaPreparacion", dbType:="DateTime")> _
        Public Property FechaPreparacion() As System.Nullable(Of Date)
            Get
                Return Me._FechaPreparacion
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Nullable Equals treats two Nothing values as equal and treats Nothing against
                ' any date as different. Two dates are compared by ticks only. A value that
                ' differs only in DateTimeKind therefore raises no change, and the stored Kind
                ' stays as it was.
                If (Me._FechaPreparacion.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._FechaPreparacion = value
                    Me.SendPropertyChanged("FechaPreparacion")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A VB Date always carries a date part. A time written alone, such as #10:30#, falls on
        ''' January 1 of year 1, which is earlier than the lowest value a SQL Server DateTime column
        ''' can hold. A value stored here therefore needs a date part from 1753 onward.
        ''' </summary>
        <Column(storage:="_HoraPreparacion", dbType:="DateTime")> _
        Public Property HoraPreparacion() As System.Nullable(Of Date)
            Get
                Return Me._HoraPreparacion
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Equals compares the full ticks, date part included. Two values with the same
                ' clock time on different days, such as 10:30 on the first and on the second of a
                ' month, count as a change and raise both events.
                If (Me._HoraPreparacion.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._HoraPreparacion = value
                    Me.SendPropertyChanged("HoraPreparacion")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is up to 20 characters of text supplied by the caller. Nothing in this class
        ''' generates it or ties it to UltimoMessageIdentifier, which is a separate NVarChar(50)
        ''' column.
        ''' </summary>
        <Column(storage:="_IDMensaje", dbType:="NVarChar(20)")> _
        Public Property IDMensaje() As String
            Get
                Return Me._IDMensaje
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._IDMensaje, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDMensaje = value
                    Me.SendPropertyChanged("IDMensaje")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CMensaje is NVarChar(40), twice the width of IDMensaje. A CMensaje value longer than 20
        ''' characters, for example one of 30, does not fit if copied into IDMensaje.
        ''' </summary>
        <Column(storage:="_CMensaje", dbType:="NVarChar(40)")> _
        Public Property CMensaje() As String
            Get
                Return Me._CMensaje
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CMensaje, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CMensaje = value
                    Me.SendPropertyChanged("CMensaje")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The code is stored as text, not as a number. Ordering by this column in a query is
        ''' textual, so "10" sorts before "9".
        ''' </summary>
        <Column(storage:="_TipoInformacion", dbType:="NVarChar(10)")> _
        Public Property TipoInformacion() As String
            Get
                Return Me._TipoInformacion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._TipoInformacion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._TipoInformacion = value
                    Me.SendPropertyChanged("TipoInformacion")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This Bit column is nullable and maps to Nullable(Of Boolean), so it has three states.
        ''' Nothing is stored as NULL and is different from False. Setting False on a record that
        ''' held Nothing raises a change and writes a value.
        ''' </summary>
        <Column(storage:="_IndicadorPresentacionDiferida", dbType:="Bit")> _
        Public Property IndicadorPresentacionDiferida() As System.Nullable(Of Boolean)
            Get
                Return Me._IndicadorPresentacionDiferida
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._IndicadorPresentacionDiferida.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IndicadorPresentacionDiferida = value
                    Me.SendPropertyChanged("IndicadorPresentacionDiferida")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This Int NOT NULL column maps to a plain Integer, so a new instance holds 0 and an
        ''' insert writes 0 unless the property is set. TipoEnvioDAA follows the same rule.
        ''' </summary>
        <Column(storage:="_TipoDAA", dbType:="Int NOT NULL")> _
        Public Property TipoDAA() As Integer
            Get
                Return Me._TipoDAA
            End Get
            Set(ByVal value As Integer)
                If ((Me._TipoDAA = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._TipoDAA = value
                    Me.SendPropertyChanged("TipoDAA")
                End If
            End Set
        End Property

        <Column(storage:="_TipoEnvioDAA", dbType:="Int NOT NULL")> _
        Public Property TipoEnvioDAA() As Integer
            Get
                Return Me._TipoEnvioDAA
            End Get
            Set(ByVal value As Integer)
                ' The comparison is on Integer values. Reassigning the value already held, for
                ' example 0 on a new header, raises neither event, so a tracking DataContext is
                ' given no signal that the header changed through that assignment.
                If ((Me._TipoEnvioDAA = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._TipoEnvioDAA = value
                    Me.SendPropertyChanged("TipoEnvioDAA")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No column is marked IsDbGenerated, so the INSERT LINQ to SQL sends lists every mapped
        ''' column. A database default on LenguaGruposDatos therefore never applies, and a value
        ''' that was never set goes in as NULL.
        ''' </summary>
        <Column(storage:="_LenguaGruposDatos", dbType:="NVarChar(10)")> _
        Public Property LenguaGruposDatos() As String
            Get
                Return Me._LenguaGruposDatos
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._LenguaGruposDatos, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._LenguaGruposDatos = value
                    Me.SendPropertyChanged("LenguaGruposDatos")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The three CAE columns for consignee, consignor and place of dispatch are NVarChar(18),
        ''' the same width as EmisorMensaje. IDCAELugarEntrega is 25 and CAEGarante is 300. A value
        ''' copied from one of the wider columns can exceed these 18 characters.
        ''' </summary>
        <Column(storage:="_CAEDestinatario", dbType:="NVarChar(18)")> _
        Public Property CAEDestinatario() As String
            Get
                Return Me._CAEDestinatario
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CAEDestinatario, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CAEDestinatario = value
                    Me.SendPropertyChanged("CAEDestinatario")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The consignee name is 600 characters, its address 300 and its town 200. The consignor
        ''' counterparts are 600, 100 and 100. Copying a consignee address or town into the
        ''' consignor fields can therefore exceed the column.
        ''' </summary>
        <Column(storage:="_Destinatario", dbType:="NVarChar(600)")> _
        Public Property Destinatario() As String
            Get
                Return Me._Destinatario
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._Destinatario, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._Destinatario = value
                    Me.SendPropertyChanged("Destinatario")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DireccionDestinatario is 300 wide, while DireccionLugarEntrega is 100. Copying this
        ''' address into the delivery address fits only when it has at most 100 characters, so a
        ''' 150-character value fits here and not there.
        ''' </summary>
        <Column(storage:="_DireccionDestinatario", dbType:="NVarChar(300)")> _
        Public Property DireccionDestinatario() As String
            Get
                Return Me._DireccionDestinatario
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DireccionDestinatario, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DireccionDestinatario = value
                    Me.SendPropertyChanged("DireccionDestinatario")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The postal code is text, so leading zeros are kept. "01001" stays five characters and
        ''' does not equal "1001", whether compared in the setter or in SQL.
        ''' </summary>
        <Column(storage:="_CodPostalDestinatario", dbType:="NVarChar(25)")> _
        Public Property CodPostalDestinatario() As String
            Get
                Return Me._CodPostalDestinatario
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodPostalDestinatario, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodPostalDestinatario = value
                    Me.SendPropertyChanged("CodPostalDestinatario")
                End If
            End Set
        End Property

        ''' <summary>
        ''' PoblacionDestinatario is 200 wide, double PoblacionLugarEntrega and
        ''' PoblacionLugarDespacho at 100. A town value of 101 to 200 characters fits here but not
        ''' in those two.
        ''' </summary>
        <Column(storage:="_PoblacionDestinatario", dbType:="NVarChar(200)")> _
        Public Property PoblacionDestinatario() As String
            Get
                Return Me._PoblacionDestinatario
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._PoblacionDestinatario, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._PoblacionDestinatario = value
                    Me.SendPropertyChanged("PoblacionDestinatario")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Letter case matters to the change test. Assigning "AB12" over a stored "ab12" raises
        ''' both events and rewrites the column, even under a case-insensitive SQL collation that
        ''' would treat the two as equal.
        ''' </summary>
        <Column(storage:="_CAEExpedidor", dbType:="NVarChar(18)")> _
        Public Property CAEExpedidor() As String
            Get
                Return Me._CAEExpedidor
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CAEExpedidor, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CAEExpedidor = value
                    Me.SendPropertyChanged("CAEExpedidor")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is one of the 600-character columns, with Destinatario and LugarDespacho. The three
        ''' are filled separately, and no setter copies one into another.
        ''' </summary>
        <Column(storage:="_Expedidor", dbType:="NVarChar(600)")> _
        Public Property Expedidor() As String
            Get
                Return Me._Expedidor
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._Expedidor, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._Expedidor = value
                    Me.SendPropertyChanged("Expedidor")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DireccionExpedidor is 100 wide. An address taken from DireccionTransportista or
        ''' DireccionGarante, both 300, fits only if it has at most 100 characters.
        ''' </summary>
        <Column(storage:="_DireccionExpedidor", dbType:="NVarChar(100)")> _
        Public Property DireccionExpedidor() As String
            Get
                Return Me._DireccionExpedidor
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DireccionExpedidor, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DireccionExpedidor = value
                    Me.SendPropertyChanged("DireccionExpedidor")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Each address block keeps its own postal code. Nothing here derives CodPostalExpedidor
        ''' from PoblacionExpedidor or checks that the two agree.
        ''' </summary>
        <Column(storage:="_CodPostalExpedidor", dbType:="NVarChar(25)")> _
        Public Property CodPostalExpedidor() As String
            Get
                Return Me._CodPostalExpedidor
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodPostalExpedidor, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodPostalExpedidor = value
                    Me.SendPropertyChanged("CodPostalExpedidor")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nothing and "" are both possible here, and they are written differently, as NULL and as
        ''' an empty string. A query that filters on PoblacionExpedidor = "" therefore does not
        ''' return rows holding NULL.
        ''' </summary>
        <Column(storage:="_PoblacionExpedidor", dbType:="NVarChar(100)")> _
        Public Property PoblacionExpedidor() As String
            Get
                Return Me._PoblacionExpedidor
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._PoblacionExpedidor, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._PoblacionExpedidor = value
                    Me.SendPropertyChanged("PoblacionExpedidor")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This column is kept apart from CAEExpedidor, and no setter fills one from the other. A
        ''' header may hold the same text in both or different text, and nothing here checks which.
        ''' </summary>
        <Column(storage:="_CAELugarDespacho", dbType:="NVarChar(18)")> _
        Public Property CAELugarDespacho() As String
            Get
                Return Me._CAELugarDespacho
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CAELugarDespacho, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CAELugarDespacho = value
                    Me.SendPropertyChanged("CAELugarDespacho")
                End If
            End Set
        End Property

        ''' <summary>
        ''' LugarDespacho, DireccionLugarDespacho, CodPostalLugarDespacho and PoblacionLugarDespacho
        ''' are four independent columns. Filling all four means four setter calls, and each call
        ''' that changes a value raises its own PropertyChanging and PropertyChanged, so a listener
        ''' that refreshes on every PropertyChanged runs four times.
        ''' </summary>
        <Column(storage:="_LugarDespacho", dbType:="NVarChar(600)")> _
        Public Property LugarDespacho() As String
            Get
                Return Me._LugarDespacho
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._LugarDespacho, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._LugarDespacho = value
                    Me.SendPropertyChanged("LugarDespacho")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DireccionLugarDespacho is 100 wide, a third of DireccionDestinatario's 300.
        ''' </summary>
        <Column(storage:="_DireccionLugarDespacho", dbType:="NVarChar(100)")> _
        Public Property DireccionLugarDespacho() As String
            Get
                Return Me._DireccionLugarDespacho
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DireccionLugarDespacho, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DireccionLugarDespacho = value
                    Me.SendPropertyChanged("DireccionLugarDespacho")
                End If
            End Set
        End Property

        <Column(storage:="_CodPostalLugarDespacho", dbType:="NVarChar(25)")> _
        Public Property CodPostalLugarDespacho() As String
            Get
                Return Me._CodPostalLugarDespacho
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodPostalLugarDespacho, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodPostalLugarDespacho = value
                    Me.SendPropertyChanged("CodPostalLugarDespacho")
                End If
            End Set
        End Property

        <Column(storage:="_PoblacionLugarDespacho", dbType:="NVarChar(100)")> _
        Public Property PoblacionLugarDespacho() As String
            Get
                Return Me._PoblacionLugarDespacho
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._PoblacionLugarDespacho, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._PoblacionLugarDespacho = value
                    Me.SendPropertyChanged("PoblacionLugarDespacho")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CodigoAduanaImportacion, CodigoAduanaExportacion and CodigoAduanaDespacho are separate
        ''' 10-character columns. A header can hold values in all three at once, because setting one
        ''' neither clears the others nor requires them.
        ''' </summary>
        <Column(storage:="_CodigoAduanaImportacion", dbType:="NVarChar(10)")> _
        Public Property CodigoAduanaImportacion() As String
            Get
                Return Me._CodigoAduanaImportacion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodigoAduanaImportacion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoAduanaImportacion = value
                    Me.SendPropertyChanged("CodigoAduanaImportacion")
                End If
            End Set
        End Property

        ''' <summary>
        ''' EstadoMiembro is free text of up to 100 characters, much wider than the ISO and ID
        ''' country columns at 5 and 10. Nothing here derives it from those columns or checks it
        ''' against them.
        ''' </summary>
        <Column(storage:="_EstadoMiembro", dbType:="NVarChar(100)")> _
        Public Property EstadoMiembro() As String
            Get
                Return Me._EstadoMiembro
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._EstadoMiembro, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._EstadoMiembro = value
                    Me.SendPropertyChanged("EstadoMiembro")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NumeroCertificado is stored as text, so equality is textual. "007" and "7" are different
        ''' values, and assigning one over the other raises both events.
        ''' </summary>
        <Column(storage:="_NumeroCertificado", dbType:="NVarChar(100)")> _
        Public Property NumeroCertificado() As String
            Get
                Return Me._NumeroCertificado
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._NumeroCertificado, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._NumeroCertificado = value
                    Me.SendPropertyChanged("NumeroCertificado")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This column is plain text like the other CAE columns and has no association declared for
        ''' it. No navigation property leads from it to another entity.
        ''' </summary>
        <Column(storage:="_IDCAELugarEntrega", dbType:="NVarChar(25)")> _
        Public Property IDCAELugarEntrega() As String
            Get
                Return Me._IDCAELugarEntrega
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._IDCAELugarEntrega, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDCAELugarEntrega = value
                    Me.SendPropertyChanged("IDCAELugarEntrega")
                End If
            End Set
        End Property

        ''' <summary>
        ''' RazonSocialLugarEntrega is 300 wide, half of Destinatario's 600. A value copied from
        ''' Destinatario fits here only when it has at most 300 characters.
        ''' </summary>
        <Column(storage:="_RazonSocialLugarEntrega", dbType:="NVarChar(300)")> _
        Public Property RazonSocialLugarEntrega() As String
            Get
                Return Me._RazonSocialLugarEntrega
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._RazonSocialLugarEntrega, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._RazonSocialLugarEntrega = value
                    Me.SendPropertyChanged("RazonSocialLugarEntrega")
                End If
            End Set
        End Property

        <Column(storage:="_DireccionLugarEntrega", dbType:="NVarChar(100)")> _
        Public Property DireccionLugarEntrega() As String
            Get
                Return Me._DireccionLugarEntrega
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DireccionLugarEntrega, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DireccionLugarEntrega = value
                    Me.SendPropertyChanged("DireccionLugarEntrega")
                End If
            End Set
        End Property

        <Column(storage:="_CodPostalLugarEntrega", dbType:="NVarChar(25)")> _
        Public Property CodPostalLugarEntrega() As String
            Get
                Return Me._CodPostalLugarEntrega
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodPostalLugarEntrega, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodPostalLugarEntrega = value
                    Me.SendPropertyChanged("CodPostalLugarEntrega")
                End If
            End Set
        End Property

        <Column(storage:="_PoblacionLugarEntrega", dbType:="NVarChar(100)")> _
        Public Property PoblacionLugarEntrega() As String
            Get
                Return Me._PoblacionLugarEntrega
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._PoblacionLugarEntrega, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._PoblacionLugarEntrega = value
                    Me.SendPropertyChanged("PoblacionLugarEntrega")
                End If
            End Set
        End Property

        <Column(storage:="_CodigoAduanaExportacion", dbType:="NVarChar(10)")> _
        Public Property CodigoAduanaExportacion() As String
            Get
                Return Me._CodigoAduanaExportacion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodigoAduanaExportacion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoAduanaExportacion = value
                    Me.SendPropertyChanged("CodigoAduanaExportacion")
                End If
            End Set
        End Property

        <Column(storage:="_CodigoAduanaDespacho", dbType:="NVarChar(10)")> _
        Public Property CodigoAduanaDespacho() As String
            Get
                Return Me._CodigoAduanaDespacho
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodigoAduanaDespacho, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoAduanaDespacho = value
                    Me.SendPropertyChanged("CodigoAduanaDespacho")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NIFResponsableTransporte is 25 wide, the same as NIFTransportista, NIFDestinatario and
        ''' CIFExpedidor. None of these is checked for format here, so any text up to that length
        ''' passes.
        ''' </summary>
        <Column(storage:="_NIFResponsableTransporte", dbType:="NVarChar(25)")> _
        Public Property NIFResponsableTransporte() As String
            Get
                Return Me._NIFResponsableTransporte
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._NIFResponsableTransporte, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._NIFResponsableTransporte = value
                    Me.SendPropertyChanged("NIFResponsableTransporte")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The ResponsableTransporte block and the Transportista block each use 300 characters for
        ''' the name, address, postal code and town columns, and 25 for the NIF. A value copied from
        ''' one block's column to its counterpart in the other therefore always fits.
        ''' </summary>
        <Column(storage:="_ResponsableTransporte", dbType:="NVarChar(300)")> _
        Public Property ResponsableTransporte() As String
            Get
                Return Me._ResponsableTransporte
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._ResponsableTransporte, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._ResponsableTransporte = value
                    Me.SendPropertyChanged("ResponsableTransporte")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The property name is also the column name, so this spelling must match the column
        ''' exactly. The same holds for CodigoPostalResponableTransporte and
        ''' PoblacionResponableTransporte. Changing the spelling in code alone would point the
        ''' mapping at a column of a different name.
        ''' </summary>
        <Column(storage:="_DireccionResponableTransporte", dbType:="NVarChar(300)")> _
        Public Property DireccionResponableTransporte() As String
            Get
                Return Me._DireccionResponableTransporte
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DireccionResponableTransporte, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DireccionResponableTransporte = value
                    Me.SendPropertyChanged("DireccionResponableTransporte")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This postal code column is NVarChar(300), and so are CodigoPostalTransportista and
        ''' CodigoPostalDireccionGarante. The postal codes for consignee, consignor, place of
        ''' dispatch and place of delivery are 25. Values moved between these groups are not checked
        ''' against the narrower width.
        ''' </summary>
        <Column(storage:="_CodigoPostalResponableTransporte", dbType:="NVarChar(300)")> _
        Public Property CodigoPostalResponableTransporte() As String
            Get
                Return Me._CodigoPostalResponableTransporte
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodigoPostalResponableTransporte, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoPostalResponableTransporte = value
                    Me.SendPropertyChanged("CodigoPostalResponableTransporte")
                End If
            End Set
        End Property

        ''' <summary>
        ''' On update, LINQ to SQL sets only the members whose values changed. A header saved after
        ''' editing only PoblacionResponableTransporte sends just that column in the SET list, while
        ''' the WHERE still checks the original values of the other columns.
        ''' </summary>
        <Column(storage:="_PoblacionResponableTransporte", dbType:="NVarChar(300)")> _
        Public Property PoblacionResponableTransporte() As String
            Get
                Return Me._PoblacionResponableTransporte
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._PoblacionResponableTransporte, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._PoblacionResponableTransporte = value
                    Me.SendPropertyChanged("PoblacionResponableTransporte")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nothing here checks NIFTransportista against IDPaisTransportista or
        ''' ISOPaisTransportista. Each of the three can be set, changed or left NULL on its own.
        ''' </summary>
        <Column(storage:="_NIFTransportista", dbType:="NVarChar(25)")> _
        Public Property NIFTransportista() As String
            Get
                Return Me._NIFTransportista
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._NIFTransportista, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._NIFTransportista = value
                    Me.SendPropertyChanged("NIFTransportista")
                End If
            End Set
        End Property

        <Column(storage:="_Transportista", dbType:="NVarChar(300)")> _
        Public Property Transportista() As String
            Get
                Return Me._Transportista
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._Transportista, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._Transportista = value
                    Me.SendPropertyChanged("Transportista")
                End If
            End Set
        End Property

        <Column(storage:="_DireccionTransportista", dbType:="NVarChar(300)")> _
        Public Property DireccionTransportista() As String
            Get
                Return Me._DireccionTransportista
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DireccionTransportista, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DireccionTransportista = value
                    Me.SendPropertyChanged("DireccionTransportista")
                End If
            End Set
        End Property

        <Column(storage:="_CodigoPostalTransportista", dbType:="NVarChar(300)")> _
        Public Property CodigoPostalTransportista() As String
            Get
                Return Me._CodigoPostalTransportista
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodigoPostalTransportista, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoPostalTransportista = value
                    Me.SendPropertyChanged("CodigoPostalTransportista")
                End If
            End Set
        End Property

        <Column(storage:="_PoblacionTransportista", dbType:="NVarChar(300)")> _
        Public Property PoblacionTransportista() As String
            Get
                Return Me._PoblacionTransportista
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._PoblacionTransportista, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._PoblacionTransportista = value
                    Me.SendPropertyChanged("PoblacionTransportista")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IDPaisTransportista (10) and ISOPaisTransportista (5) are stored separately, and neither
        ''' is derived from the other here. The same holds for the consignee and exempt-body country
        ''' pairs.
        ''' </summary>
        <Column(storage:="_IDPaisTransportista", dbType:="NVarChar(10)")> _
        Public Property IDPaisTransportista() As String
            Get
                Return Me._IDPaisTransportista
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._IDPaisTransportista, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDPaisTransportista = value
                    Me.SendPropertyChanged("IDPaisTransportista")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DuracionTransporte is free text of up to 25 characters. No unit or format is checked
        ''' here.
        ''' </summary>
        <Column(storage:="_DuracionTransporte", dbType:="NVarChar(25)")> _
        Public Property DuracionTransporte() As String
            Get
                Return Me._DuracionTransporte
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DuracionTransporte, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DuracionTransporte = value
                    Me.SendPropertyChanged("DuracionTransporte")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CodigoTipoDestino is a nullable Int, and TipoDestinoInterno further down is a separate
        ''' NVarChar(10). This class keeps no link between the two, so they can disagree.
        ''' </summary>
        <Column(storage:="_CodigoTipoDestino", dbType:="Int")> _
        Public Property CodigoTipoDestino() As System.Nullable(Of Integer)
            Get
                Return Me._CodigoTipoDestino
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Suppose the field holds Nothing and 0 is assigned. Nullable Equals sees a value
                ' against no value, so both events are raised and the column later receives 0
                ' instead of NULL. Assigning Nothing back raises them again.
                If (Me._CodigoTipoDestino.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoTipoDestino = value
                    Me.SendPropertyChanged("CodigoTipoDestino")
                End If
            End Set
        End Property

        ''' <summary>
        ''' OrganizacionTransporte is a code of up to 10 characters with no link to the
        ''' ResponsableTransporte or Transportista columns. Setting it neither clears nor fills
        ''' either block.
        ''' </summary>
        <Column(storage:="_OrganizacionTransporte", dbType:="NVarChar(10)")> _
        Public Property OrganizacionTransporte() As String
            Get
                Return Me._OrganizacionTransporte
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._OrganizacionTransporte, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._OrganizacionTransporte = value
                    Me.SendPropertyChanged("OrganizacionTransporte")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The code is compared ordinally. A value with spaces around it counts as different from
        ''' the bare value and is stored with the spaces.
        ''' </summary>
        <Column(storage:="_IDModoTransporte", dbType:="NVarChar(10)")> _
        Public Property IDModoTransporte() As String
            Get
                Return Me._IDModoTransporte
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._IDModoTransporte, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDModoTransporte = value
                    Me.SendPropertyChanged("IDModoTransporte")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CodigoMedioTransporte and CodigoMedioTransporteInterno are independent NVarChar(10)
        ''' columns, and setting one leaves the other unchanged.
        ''' </summary>
        <Column(storage:="_CodigoMedioTransporte", dbType:="NVarChar(10)")> _
        Public Property CodigoMedioTransporte() As String
            Get
                Return Me._CodigoMedioTransporte
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodigoMedioTransporte, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoMedioTransporte = value
                    Me.SendPropertyChanged("CodigoMedioTransporte")
                End If
            End Set
        End Property

        ''' <summary>
        ''' InfoExtraMedioTransporte is 600 characters of free text, kept beside the 10-character
        ''' CodigoMedioTransporte. Nothing here requires one to be set when the other is.
        ''' </summary>
        <Column(storage:="_InfoExtraMedioTransporte", dbType:="NVarChar(600)")> _
        Public Property InfoExtraMedioTransporte() As String
            Get
                Return Me._InfoExtraMedioTransporte
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._InfoExtraMedioTransporte, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._InfoExtraMedioTransporte = value
                    Me.SendPropertyChanged("InfoExtraMedioTransporte")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TipoGarante is a 10-character code kept apart from the other guarantor columns. No
        ''' setter clears them when this one changes.
        ''' </summary>
        <Column(storage:="_TipoGarante", dbType:="NVarChar(10)")> _
        Public Property TipoGarante() As String
            Get
                Return Me._TipoGarante
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._TipoGarante, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._TipoGarante = value
                    Me.SendPropertyChanged("TipoGarante")
                End If
            End Set
        End Property

        <Column(storage:="_CAEGarante", dbType:="NVarChar(300)")> _
        Public Property CAEGarante() As String
            Get
                Return Me._CAEGarante
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CAEGarante, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CAEGarante = value
                    Me.SendPropertyChanged("CAEGarante")
                End If
            End Set
        End Property

        <Column(storage:="_NumeroGarante", dbType:="NVarChar(300)")> _
        Public Property NumeroGarante() As String
            Get
                Return Me._NumeroGarante
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._NumeroGarante, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._NumeroGarante = value
                    Me.SendPropertyChanged("NumeroGarante")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TipoGarante, CAEGarante, NumeroGarante, Garante, DireccionGarante,
        ''' CodigoPostalDireccionGarante and PoblacionGarante make seven columns. Garantia, further
        ''' down, is a separate 300-character column, and this class keeps no link between it and
        ''' these seven.
        ''' </summary>
        <Column(storage:="_Garante", dbType:="NVarChar(300)")> _
        Public Property Garante() As String
            Get
                Return Me._Garante
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._Garante, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._Garante = value
                    Me.SendPropertyChanged("Garante")
                End If
            End Set
        End Property

        <Column(storage:="_DireccionGarante", dbType:="NVarChar(300)")> _
        Public Property DireccionGarante() As String
            Get
                Return Me._DireccionGarante
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DireccionGarante, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DireccionGarante = value
                    Me.SendPropertyChanged("DireccionGarante")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The property is named CodigoPostalDireccionGarante, not CodigoPostalGarante. Because the
        ''' property name is also the column name, code that builds column names from the pattern of
        ''' the other blocks would not find it.
        ''' </summary>
        <Column(storage:="_CodigoPostalDireccionGarante", dbType:="NVarChar(300)")> _
        Public Property CodigoPostalDireccionGarante() As String
            Get
                Return Me._CodigoPostalDireccionGarante
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodigoPostalDireccionGarante, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoPostalDireccionGarante = value
                    Me.SendPropertyChanged("CodigoPostalDireccionGarante")
                End If
            End Set
        End Property

        <Column(storage:="_PoblacionGarante", dbType:="NVarChar(300)")> _
        Public Property PoblacionGarante() As String
            Get
                Return Me._PoblacionGarante
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._PoblacionGarante, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._PoblacionGarante = value
                    Me.SendPropertyChanged("PoblacionGarante")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NumeroDocumento, FechaDocumento and TipoExpedidorDocumento are independent columns, and
        ''' each may be set or left NULL on its own.
        ''' </summary>
        <Column(storage:="_NumeroDocumento", dbType:="NVarChar(25)")> _
        Public Property NumeroDocumento() As String
            Get
                Return Me._NumeroDocumento
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._NumeroDocumento, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._NumeroDocumento = value
                    Me.SendPropertyChanged("NumeroDocumento")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SQL Server DateTime rounds stored times to steps of about 3 milliseconds. A value of
        ''' 12:00:00.001 comes back as 12:00:00.000, which then differs in ticks from the value
        ''' still held in memory, and the setter's Equals treats that difference as a change.
        ''' </summary>
        <Column(storage:="_FechaDocumento", dbType:="DateTime")> _
        Public Property FechaDocumento() As System.Nullable(Of Date)
            Get
                Return Me._FechaDocumento
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._FechaDocumento.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._FechaDocumento = value
                    Me.SendPropertyChanged("FechaDocumento")
                End If
            End Set
        End Property

        <Column(storage:="_TipoExpedidorDocumento", dbType:="NVarChar(10)")> _
        Public Property TipoExpedidorDocumento() As String
            Get
                Return Me._TipoExpedidorDocumento
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._TipoExpedidorDocumento, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._TipoExpedidorDocumento = value
                    Me.SendPropertyChanged("TipoExpedidorDocumento")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The dispatch date and time are split into two columns in the same way as the preparation
        ''' date and time. Nothing here keeps the two columns on the same day.
        ''' </summary>
        <Column(storage:="_FechaDespacho", dbType:="DateTime")> _
        Public Property FechaDespacho() As System.Nullable(Of Date)
            Get
                Return Me._FechaDespacho
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._FechaDespacho.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._FechaDespacho = value
                    Me.SendPropertyChanged("FechaDespacho")
                End If
            End Set
        End Property

        ''' <summary>
        ''' HoraDespacho has the same precondition as HoraPreparacion. The Date must carry a date
        ''' part the DateTime column accepts, because a time written alone falls on year 1.
        ''' </summary>
        <Column(storage:="_HoraDespacho", dbType:="DateTime")> _
        Public Property HoraDespacho() As System.Nullable(Of Date)
            Get
                Return Me._HoraDespacho
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._HoraDespacho.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._HoraDespacho = value
                    Me.SendPropertyChanged("HoraDespacho")
                End If
            End Set
        End Property

        ''' <summary>
        ''' AutCesionInfAgri is a three-state nullable Bit, while CesionInformacion further down is
        ''' a separate NVarChar(10). Setting one does not update the other.
        ''' </summary>
        <Column(storage:="_AutCesionInfAgri", dbType:="Bit")> _
        Public Property AutCesionInfAgri() As System.Nullable(Of Boolean)
            Get
                Return Me._AutCesionInfAgri
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._AutCesionInfAgri.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._AutCesionInfAgri = value
                    Me.SendPropertyChanged("AutCesionInfAgri")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nine import references are held in nine fixed columns, 01 to 09, each NVarChar(25).
        ''' Nothing here enforces filling them in order or keeping them free of gaps or duplicates.
        ''' A tenth reference would need a new column and property.
        ''' </summary>
        <Column(storage:="_DuaImportacion01", dbType:="NVarChar(25)")> _
        Public Property DuaImportacion01() As String
            Get
                Return Me._DuaImportacion01
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DuaImportacion01, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DuaImportacion01 = value
                    Me.SendPropertyChanged("DuaImportacion01")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DuaImportacion02 is filled independently of DuaImportacion01. Setting it while
        ''' DuaImportacion01 is Nothing is accepted and stored as given.
        ''' </summary>
        <Column(storage:="_DuaImportacion02", dbType:="NVarChar(25)")> _
        Public Property DuaImportacion02() As String
            Get
                Return Me._DuaImportacion02
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DuaImportacion02, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DuaImportacion02 = value
                    Me.SendPropertyChanged("DuaImportacion02")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Each slot is 25 characters, the same as NumeroDocumento, so a reference copied from
        ''' NumeroDocumento always fits.
        ''' </summary>
        <Column(storage:="_DuaImportacion03", dbType:="NVarChar(25)")> _
        Public Property DuaImportacion03() As String
            Get
                Return Me._DuaImportacion03
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DuaImportacion03, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DuaImportacion03 = value
                    Me.SendPropertyChanged("DuaImportacion03")
                End If
            End Set
        End Property

        <Column(storage:="_DuaImportacion04", dbType:="NVarChar(25)")> _
        Public Property DuaImportacion04() As String
            Get
                Return Me._DuaImportacion04
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DuaImportacion04, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DuaImportacion04 = value
                    Me.SendPropertyChanged("DuaImportacion04")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A query for a given reference in any slot has to test all nine columns, for example
        ''' DuaImportacion01 = x OrElse up to DuaImportacion09 = x, because no child table holds
        ''' them.
        ''' </summary>
        <Column(storage:="_DuaImportacion05", dbType:="NVarChar(25)")> _
        Public Property DuaImportacion05() As String
            Get
                Return Me._DuaImportacion05
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DuaImportacion05, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DuaImportacion05 = value
                    Me.SendPropertyChanged("DuaImportacion05")
                End If
            End Set
        End Property

        <Column(storage:="_DuaImportacion06", dbType:="NVarChar(25)")> _
        Public Property DuaImportacion06() As String
            Get
                Return Me._DuaImportacion06
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DuaImportacion06, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DuaImportacion06 = value
                    Me.SendPropertyChanged("DuaImportacion06")
                End If
            End Set
        End Property

        <Column(storage:="_DuaImportacion07", dbType:="NVarChar(25)")> _
        Public Property DuaImportacion07() As String
            Get
                Return Me._DuaImportacion07
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DuaImportacion07, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DuaImportacion07 = value
                    Me.SendPropertyChanged("DuaImportacion07")
                End If
            End Set
        End Property

        <Column(storage:="_DuaImportacion08", dbType:="NVarChar(25)")> _
        Public Property DuaImportacion08() As String
            Get
                Return Me._DuaImportacion08
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DuaImportacion08, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DuaImportacion08 = value
                    Me.SendPropertyChanged("DuaImportacion08")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Clearing every reference takes nine assignments of Nothing. Each slot that held a value
        ''' raises its own pair of events.
        ''' </summary>
        <Column(storage:="_DuaImportacion09", dbType:="NVarChar(25)")> _
        Public Property DuaImportacion09() As String
            Get
                Return Me._DuaImportacion09
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DuaImportacion09, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DuaImportacion09 = value
                    Me.SendPropertyChanged("DuaImportacion09")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three families of send state sit side by side: the main one, Cancelacion and
        ''' PerdidasExcesos. Each family has a last message identifier, a last file sent, a
        ''' validation time and a certificate, all NVarChar(50). Setting one family never touches
        ''' the others.
        ''' </summary>
        <Column(storage:="_UltimoMessageIdentifier", dbType:="NVarChar(50)")> _
        Public Property UltimoMessageIdentifier() As String
            Get
                Return Me._UltimoMessageIdentifier
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoMessageIdentifier, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoMessageIdentifier = value
                    Me.SendPropertyChanged("UltimoMessageIdentifier")
                End If
            End Set
        End Property

        <Column(storage:="_UltimoMessageIdentifierCancelacion", dbType:="NVarChar(50)")> _
        Public Property UltimoMessageIdentifierCancelacion() As String
            Get
                Return Me._UltimoMessageIdentifierCancelacion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoMessageIdentifierCancelacion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoMessageIdentifierCancelacion = value
                    Me.SendPropertyChanged("UltimoMessageIdentifierCancelacion")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This identifier shares PerdidasExcesos or PerExc in its name with NumeroSecuenciaPerExc
        ''' and FechaAnalisisPerExc, but nothing else ties them. Setting it neither advances the
        ''' sequence number nor stamps the analysis date.
        ''' </summary>
        <Column(storage:="_UltimoMessageIdentifierPerdidasExcesos", dbType:="NVarChar(50)")> _
        Public Property UltimoMessageIdentifierPerdidasExcesos() As String
            Get
                Return Me._UltimoMessageIdentifierPerdidasExcesos
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoMessageIdentifierPerdidasExcesos, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoMessageIdentifierPerdidasExcesos = value
                    Me.SendPropertyChanged("UltimoMessageIdentifierPerdidasExcesos")
                End If
            End Set
        End Property

        <Column(storage:="_UltimoFicheroEnviado", dbType:="NVarChar(50)")> _
        Public Property UltimoFicheroEnviado() As String
            Get
                Return Me._UltimoFicheroEnviado
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoFicheroEnviado, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoFicheroEnviado = value
                    Me.SendPropertyChanged("UltimoFicheroEnviado")
                End If
            End Set
        End Property

        ''' <summary>
        ''' UltimoFicheroEnviadoCancelacion sits beside CodigoCancelacion and DescMotivoCancelacion.
        ''' Nothing here requires those two to be filled before this column is set.
        ''' </summary>
        <Column(storage:="_UltimoFicheroEnviadoCancelacion", dbType:="NVarChar(50)")> _
        Public Property UltimoFicheroEnviadoCancelacion() As String
            Get
                Return Me._UltimoFicheroEnviadoCancelacion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoFicheroEnviadoCancelacion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoFicheroEnviadoCancelacion = value
                    Me.SendPropertyChanged("UltimoFicheroEnviadoCancelacion")
                End If
            End Set
        End Property

        <Column(storage:="_UltimoFicheroEnviadoPerdidasExcesos", dbType:="NVarChar(50)")> _
        Public Property UltimoFicheroEnviadoPerdidasExcesos() As String
            Get
                Return Me._UltimoFicheroEnviadoPerdidasExcesos
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoFicheroEnviadoPerdidasExcesos, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoFicheroEnviadoPerdidasExcesos = value
                    Me.SendPropertyChanged("UltimoFicheroEnviadoPerdidasExcesos")
                End If
            End Set
        End Property

        ''' <summary>
        ''' AadReferenceCode is a 50-character text column outside the three send-state families. No
        ''' setter writes it from UltimoMessageIdentifier or any other column, so it changes only
        ''' when it is assigned or loaded.
        ''' </summary>
        <Column(storage:="_AadReferenceCode", dbType:="NVarChar(50)")> _
        Public Property AadReferenceCode() As String
            Get
                Return Me._AadReferenceCode
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._AadReferenceCode, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._AadReferenceCode = value
                    Me.SendPropertyChanged("AadReferenceCode")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This validation time is stored as NVarChar(50), not DateTime, so this class never parses
        ''' it. Changes are detected by ordinal string comparison, so two spellings of the same
        ''' instant count as different values. Any ordering on this column in SQL is textual. The
        ''' other DateAndTimeOfValidation columns follow the same rule.
        ''' </summary>
        <Column(storage:="_DateAndTimeOfValidationOfPerdidasExcesos", dbType:="NVarChar(50)")> _
        Public Property DateAndTimeOfValidationOfPerdidasExcesos() As String
            Get
                Return Me._DateAndTimeOfValidationOfPerdidasExcesos
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DateAndTimeOfValidationOfPerdidasExcesos, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DateAndTimeOfValidationOfPerdidasExcesos = value
                    Me.SendPropertyChanged("DateAndTimeOfValidationOfPerdidasExcesos")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Code that needs a DateTime from this column has to parse the text. DateTime.Parse reads
        ''' it using the culture of the running thread unless a format or culture is given, so the
        ''' same text can parse differently on differently configured machines.
        ''' </summary>
        <Column(storage:="_DateAndTimeOfValidationOfEaad", dbType:="NVarChar(50)")> _
        Public Property DateAndTimeOfValidationOfEaad() As String
            Get
                Return Me._DateAndTimeOfValidationOfEaad
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DateAndTimeOfValidationOfEaad, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DateAndTimeOfValidationOfEaad = value
                    Me.SendPropertyChanged("DateAndTimeOfValidationOfEaad")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This column and its Rc counterpart spell the word as Cancellation. The cancellation
        ''' message, file and certificate columns spell it Cancelacion, so a search by one spelling
        ''' misses the other.
        ''' </summary>
        <Column(storage:="_DateAndTimeOfValidationOfCancellation", dbType:="NVarChar(50)")> _
        Public Property DateAndTimeOfValidationOfCancellation() As String
            Get
                Return Me._DateAndTimeOfValidationOfCancellation
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DateAndTimeOfValidationOfCancellation, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DateAndTimeOfValidationOfCancellation = value
                    Me.SendPropertyChanged("DateAndTimeOfValidationOfCancellation")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The class never interprets CertificadoElectronico. The value is only stored and
        ''' returned, like any other text column.
        ''' </summary>
        <Column(storage:="_CertificadoElectronico", dbType:="NVarChar(50)")> _
        Public Property CertificadoElectronico() As String
            Get
                Return Me._CertificadoElectronico
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CertificadoElectronico, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CertificadoElectronico = value
                    Me.SendPropertyChanged("CertificadoElectronico")
                End If
            End Set
        End Property

        <Column(storage:="_CertificadoElectronicoCancelacion", dbType:="NVarChar(50)")> _
        Public Property CertificadoElectronicoCancelacion() As String
            Get
                Return Me._CertificadoElectronicoCancelacion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CertificadoElectronicoCancelacion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CertificadoElectronicoCancelacion = value
                    Me.SendPropertyChanged("CertificadoElectronicoCancelacion")
                End If
            End Set
        End Property

        <Column(storage:="_CertificadoElectronicoPerdidasExcesos", dbType:="NVarChar(50)")> _
        Public Property CertificadoElectronicoPerdidasExcesos() As String
            Get
                Return Me._CertificadoElectronicoPerdidasExcesos
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CertificadoElectronicoPerdidasExcesos, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CertificadoElectronicoPerdidasExcesos = value
                    Me.SendPropertyChanged("CertificadoElectronicoPerdidasExcesos")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CodigoCancelacion is limited to 50 characters and DescMotivoCancelacion to 250. Both are
        ''' plain text with no check here.
        ''' </summary>
        <Column(storage:="_CodigoCancelacion", dbType:="NVarChar(50)")> _
        Public Property CodigoCancelacion() As String
            Get
                Return Me._CodigoCancelacion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodigoCancelacion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoCancelacion = value
                    Me.SendPropertyChanged("CodigoCancelacion")
                End If
            End Set
        End Property

        <Column(storage:="_DescMotivoCancelacion", dbType:="NVarChar(250)")> _
        Public Property DescMotivoCancelacion() As String
            Get
                Return Me._DescMotivoCancelacion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DescMotivoCancelacion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DescMotivoCancelacion = value
                    Me.SendPropertyChanged("DescMotivoCancelacion")
                End If
            End Set
        End Property

        <Column(storage:="_Garantia", dbType:="NVarChar(300)")> _
        Public Property Garantia() As String
            Get
                Return Me._Garantia
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._Garantia, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._Garantia = value
                    Me.SendPropertyChanged("Garantia")
                End If
            End Set
        End Property

        <Column(storage:="_TipoDestinoInterno", dbType:="NVarChar(10)")> _
        Public Property TipoDestinoInterno() As String
            Get
                Return Me._TipoDestinoInterno
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._TipoDestinoInterno, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._TipoDestinoInterno = value
                    Me.SendPropertyChanged("TipoDestinoInterno")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NIFDestinatario is kept beside CAEDestinatario. Either, both or neither may be set, and
        ''' nothing here relates the two.
        ''' </summary>
        <Column(storage:="_NIFDestinatario", dbType:="NVarChar(25)")> _
        Public Property NIFDestinatario() As String
            Get
                Return Me._NIFDestinatario
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._NIFDestinatario, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._NIFDestinatario = value
                    Me.SendPropertyChanged("NIFDestinatario")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TipoOrganismoExento, IDPaisOrganismoExento and ISOPaisOrganismoExento form a group of
        ''' three independent, optional text columns. The class never fills them together.
        ''' </summary>
        <Column(storage:="_TipoOrganismoExento", dbType:="NVarChar(10)")> _
        Public Property TipoOrganismoExento() As String
            Get
                Return Me._TipoOrganismoExento
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._TipoOrganismoExento, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._TipoOrganismoExento = value
                    Me.SendPropertyChanged("TipoOrganismoExento")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IDPaisOrganismoExento is 10 wide, beside the 5-wide ISOPaisOrganismoExento. The two are
        ''' set separately and can hold unrelated values.
        ''' </summary>
        <Column(storage:="_IDPaisOrganismoExento", dbType:="NVarChar(10)")> _
        Public Property IDPaisOrganismoExento() As String
            Get
                Return Me._IDPaisOrganismoExento
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._IDPaisOrganismoExento, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDPaisOrganismoExento = value
                    Me.SendPropertyChanged("IDPaisOrganismoExento")
                End If
            End Set
        End Property

        <Column(storage:="_CodigoMedioTransporteInterno", dbType:="NVarChar(10)")> _
        Public Property CodigoMedioTransporteInterno() As String
            Get
                Return Me._CodigoMedioTransporteInterno
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodigoMedioTransporteInterno, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoMedioTransporteInterno = value
                    Me.SendPropertyChanged("CodigoMedioTransporteInterno")
                End If
            End Set
        End Property

        ''' <summary>
        ''' UnidadTransporteInterno is stored as 10-character text, not as a number. A value such as
        ''' "2" cannot be summed or compared numerically in SQL without a conversion.
        ''' </summary>
        <Column(storage:="_UnidadTransporteInterno", dbType:="NVarChar(10)")> _
        Public Property UnidadTransporteInterno() As String
            Get
                Return Me._UnidadTransporteInterno
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UnidadTransporteInterno, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UnidadTransporteInterno = value
                    Me.SendPropertyChanged("UnidadTransporteInterno")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a header-level column. The tbDaaDetalleTransporte children reached through the
        ''' association below are separate rows, and setting this column changes none of them.
        ''' </summary>
        <Column(storage:="_IDPaisDetalleTransporte", dbType:="NVarChar(10)")> _
        Public Property IDPaisDetalleTransporte() As String
            Get
                Return Me._IDPaisDetalleTransporte
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._IDPaisDetalleTransporte, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDPaisDetalleTransporte = value
                    Me.SendPropertyChanged("IDPaisDetalleTransporte")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CodigoAutoridadExpedicion and CodigoAutoridadDestino are both 10-character codes.
        ''' Setting one leaves the other as it was, and neither is checked against the three
        ''' CodigoAduana columns.
        ''' </summary>
        <Column(storage:="_CodigoAutoridadExpedicion", dbType:="NVarChar(10)")> _
        Public Property CodigoAutoridadExpedicion() As String
            Get
                Return Me._CodigoAutoridadExpedicion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodigoAutoridadExpedicion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoAutoridadExpedicion = value
                    Me.SendPropertyChanged("CodigoAutoridadExpedicion")
                End If
            End Set
        End Property

        <Column(storage:="_CodigoAutoridadDestino", dbType:="NVarChar(10)")> _
        Public Property CodigoAutoridadDestino() As String
            Get
                Return Me._CodigoAutoridadDestino
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CodigoAutoridadDestino, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CodigoAutoridadDestino = value
                    Me.SendPropertyChanged("CodigoAutoridadDestino")
                End If
            End Set
        End Property

        <Column(storage:="_CesionInformacion", dbType:="NVarChar(10)")> _
        Public Property CesionInformacion() As String
            Get
                Return Me._CesionInformacion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CesionInformacion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CesionInformacion = value
                    Me.SendPropertyChanged("CesionInformacion")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The default Date value, January 1 of year 1, is below the DateTime column's lower bound
        ''' of 1753. An uninitialised Date assigned here in place of Nothing therefore cannot be
        ''' stored.
        ''' </summary>
        <Column(storage:="_FechaIntroduccion", dbType:="DateTime")> _
        Public Property FechaIntroduccion() As System.Nullable(Of Date)
            Get
                Return Me._FechaIntroduccion
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._FechaIntroduccion.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._FechaIntroduccion = value
                    Me.SendPropertyChanged("FechaIntroduccion")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IDDireccionDestino and IDDireccionEntrega are nullable Int columns with no association
        ''' declared in this class. There is no navigation property for them, and NULL means the
        ''' link is not set. The consignee and delivery text fields are kept separately and are not
        ''' filled from these ids here.
        ''' </summary>
        <Column(storage:="_IDDireccionDestino", dbType:="Int")> _
        Public Property IDDireccionDestino() As System.Nullable(Of Integer)
            Get
                Return Me._IDDireccionDestino
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._IDDireccionDestino.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDDireccionDestino = value
                    Me.SendPropertyChanged("IDDireccionDestino")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The field is NULL until assigned. Assigning 0 does not clear it: 0 is stored as a real
        ''' value, and only Nothing clears it.
        ''' </summary>
        <Column(storage:="_IDDireccionEntrega", dbType:="Int")> _
        Public Property IDDireccionEntrega() As System.Nullable(Of Integer)
            Get
                Return Me._IDDireccionEntrega
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._IDDireccionEntrega.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDDireccionEntrega = value
                    Me.SendPropertyChanged("IDDireccionEntrega")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The creation and modification times and UsuarioAudi are plain columns. Nothing in this
        ''' class fills them on insert or update, so callers must set them.
        ''' </summary>
        <Column(storage:="_FechaCreacionAudi", dbType:="DateTime")> _
        Public Property FechaCreacionAudi() As System.Nullable(Of Date)
            Get
                Return Me._FechaCreacionAudi
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._FechaCreacionAudi.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._FechaCreacionAudi = value
                    Me.SendPropertyChanged("FechaCreacionAudi")
                End If
            End Set
        End Property

        ''' <summary>
        ''' FechaModificacionAudi is an ordinary column. A header saved without setting it keeps
        ''' either NULL or the value it was loaded with, so queries that sort or filter on it see
        ''' only what callers stored.
        ''' </summary>
        <Column(storage:="_FechaModificacionAudi", dbType:="DateTime")> _
        Public Property FechaModificacionAudi() As System.Nullable(Of Date)
            Get
                Return Me._FechaModificacionAudi
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._FechaModificacionAudi.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._FechaModificacionAudi = value
                    Me.SendPropertyChanged("FechaModificacionAudi")
                End If
            End Set
        End Property

        ''' <summary>
        ''' UsuarioAudi is 75 characters wide. A longer value is not cut here and is passed to the
        ''' database as given.
        ''' </summary>
        <Column(storage:="_UsuarioAudi", dbType:="NVarChar(75)")> _
        Public Property UsuarioAudi() As String
            Get
                Return Me._UsuarioAudi
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UsuarioAudi, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UsuarioAudi = value
                    Me.SendPropertyChanged("UsuarioAudi")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This sequence number is stored as text, so equality is textual: "2" and "02" count as
        ''' different values.
        ''' </summary>
        <Column(storage:="_NumeroSecuenciaPerExc", dbType:="NVarChar(10)")> _
        Public Property NumeroSecuenciaPerExc() As String
            Get
                Return Me._NumeroSecuenciaPerExc
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._NumeroSecuenciaPerExc, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._NumeroSecuenciaPerExc = value
                    Me.SendPropertyChanged("NumeroSecuenciaPerExc")
                End If
            End Set
        End Property

        ''' <summary>
        ''' FechaAnalisisPerExc and NumeroSecuenciaPerExc are independent. A header can hold a
        ''' sequence number without this date, or this date without a sequence number.
        ''' </summary>
        <Column(storage:="_FechaAnalisisPerExc", dbType:="DateTime")> _
        Public Property FechaAnalisisPerExc() As System.Nullable(Of Date)
            Get
                Return Me._FechaAnalisisPerExc
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._FechaAnalisisPerExc.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._FechaAnalisisPerExc = value
                    Me.SendPropertyChanged("FechaAnalisisPerExc")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CIFExpedidor is separate from CAEExpedidor and from Expedidor. Nothing here derives or
        ''' checks it, and at 25 characters it is wider than CAEExpedidor's 18.
        ''' </summary>
        <Column(storage:="_CIFExpedidor", dbType:="NVarChar(25)")> _
        Public Property CIFExpedidor() As String
            Get
                Return Me._CIFExpedidor
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CIFExpedidor, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CIFExpedidor = value
                    Me.SendPropertyChanged("CIFExpedidor")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IDPaisDestinatario is 10 wide, against 5 for ISOPaisDestinatario. A value copied into
        ''' the ISO column fits only if it has at most five characters, so a six-character value
        ''' does not.
        ''' </summary>
        <Column(storage:="_IDPaisDestinatario", dbType:="NVarChar(10)")> _
        Public Property IDPaisDestinatario() As String
            Get
                Return Me._IDPaisDestinatario
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._IDPaisDestinatario, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDPaisDestinatario = value
                    Me.SendPropertyChanged("IDPaisDestinatario")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The ISO country columns are NVarChar(5), narrower than the ID country columns, which are
        ''' 10.
        ''' </summary>
        <Column(storage:="_ISOPaisDestinatario", dbType:="NVarChar(5)")> _
        Public Property ISOPaisDestinatario() As String
            Get
                Return Me._ISOPaisDestinatario
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._ISOPaisDestinatario, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._ISOPaisDestinatario = value
                    Me.SendPropertyChanged("ISOPaisDestinatario")
                End If
            End Set
        End Property

        <Column(storage:="_ISOPaisOrganismoExento", dbType:="NVarChar(5)")> _
        Public Property ISOPaisOrganismoExento() As String
            Get
                Return Me._ISOPaisOrganismoExento
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._ISOPaisOrganismoExento, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._ISOPaisOrganismoExento = value
                    Me.SendPropertyChanged("ISOPaisOrganismoExento")
                End If
            End Set
        End Property

        <Column(storage:="_ISOPaisTransportista", dbType:="NVarChar(5)")> _
        Public Property ISOPaisTransportista() As String
            Get
                Return Me._ISOPaisTransportista
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._ISOPaisTransportista, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._ISOPaisTransportista = value
                    Me.SendPropertyChanged("ISOPaisTransportista")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IDTipoDocumento is limited to three characters. The setter does not enforce this, only
        ''' the column does.
        ''' </summary>
        <Column(storage:="_IDTipoDocumento", dbType:="NVarChar(3)")> _
        Public Property IDTipoDocumento() As String
            Get
                Return Me._IDTipoDocumento
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._IDTipoDocumento, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDTipoDocumento = value
                    Me.SendPropertyChanged("IDTipoDocumento")
                End If
            End Set
        End Property

        ''' <summary>
        ''' FechaRecepcion, ResultadoRecepcion and InformacionComplementaria are independent
        ''' columns, and nothing here requires them to be set together.
        ''' </summary>
        <Column(storage:="_FechaRecepcion", dbType:="DateTime")> _
        Public Property FechaRecepcion() As System.Nullable(Of Date)
            Get
                Return Me._FechaRecepcion
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._FechaRecepcion.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._FechaRecepcion = value
                    Me.SendPropertyChanged("FechaRecepcion")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ResultadoRecepcion is a 10-character text column, and DaaRecepcion is a separate Bit NOT
        ''' NULL column. Setting one leaves the other unchanged.
        ''' </summary>
        <Column(storage:="_ResultadoRecepcion", dbType:="NVarChar(10)")> _
        Public Property ResultadoRecepcion() As String
            Get
                Return Me._ResultadoRecepcion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._ResultadoRecepcion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._ResultadoRecepcion = value
                    Me.SendPropertyChanged("ResultadoRecepcion")
                End If
            End Set
        End Property

        ''' <summary>
        ''' InformacionComplementaria is 500 characters, the widest column here apart from the
        ''' 600-character group of NombreEmisorMensaje, Destinatario, Expedidor, LugarDespacho and
        ''' InfoExtraMedioTransporte.
        ''' </summary>
        <Column(storage:="_InformacionComplementaria", dbType:="NVarChar(500)")> _
        Public Property InformacionComplementaria() As String
            Get
                Return Me._InformacionComplementaria
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._InformacionComplementaria, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._InformacionComplementaria = value
                    Me.SendPropertyChanged("InformacionComplementaria")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DaaRecepcion is Bit NOT NULL, so a new instance starts as False and an insert writes
        ''' False unless the property is set.
        ''' </summary>
        <Column(storage:="_DaaRecepcion", dbType:="Bit NOT NULL")> _
        Public Property DaaRecepcion() As Boolean
            Get
                Return Me._DaaRecepcion
            End Get
            Set(ByVal value As Boolean)
                If ((Me._DaaRecepcion = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._DaaRecepcion = value
                    Me.SendPropertyChanged("DaaRecepcion")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Rc columns repeat the same three families a second time: main, Cancelacion and
        ''' PerdidasExcesos. Each has its own message identifier, file, validation time and
        ''' certificate. Nothing in this class copies values between the Rc and non-Rc columns, so
        ''' the two sets can hold different values.
        ''' </summary>
        <Column(storage:="_UltimoMessageIdentifierRc", dbType:="NVarChar(50)")> _
        Public Property UltimoMessageIdentifierRc() As String
            Get
                Return Me._UltimoMessageIdentifierRc
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoMessageIdentifierRc, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoMessageIdentifierRc = value
                    Me.SendPropertyChanged("UltimoMessageIdentifierRc")
                End If
            End Set
        End Property

        ''' <summary>
        ''' UltimoMessageIdentifierRcCancelacion and UltimoMessageIdentifierCancelacion are both 50
        ''' wide, so a value copied between them always fits. Nothing here keeps them equal.
        ''' </summary>
        <Column(storage:="_UltimoMessageIdentifierRcCancelacion", dbType:="NVarChar(50)")> _
        Public Property UltimoMessageIdentifierRcCancelacion() As String
            Get
                Return Me._UltimoMessageIdentifierRcCancelacion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoMessageIdentifierRcCancelacion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoMessageIdentifierRcCancelacion = value
                    Me.SendPropertyChanged("UltimoMessageIdentifierRcCancelacion")
                End If
            End Set
        End Property

        <Column(storage:="_UltimoMessageIdentifierRcPerdidasExcesos", dbType:="NVarChar(50)")> _
        Public Property UltimoMessageIdentifierRcPerdidasExcesos() As String
            Get
                Return Me._UltimoMessageIdentifierRcPerdidasExcesos
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoMessageIdentifierRcPerdidasExcesos, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoMessageIdentifierRcPerdidasExcesos = value
                    Me.SendPropertyChanged("UltimoMessageIdentifierRcPerdidasExcesos")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Each Rc file column has the same width of 50 as its counterpart among
        ''' UltimoFicheroEnviado, UltimoFicheroEnviadoCancelacion and
        ''' UltimoFicheroEnviadoPerdidasExcesos. Copying one into its Rc twin therefore always fits.
        ''' </summary>
        <Column(storage:="_UltimoFicheroEnviadoRc", dbType:="NVarChar(50)")> _
        Public Property UltimoFicheroEnviadoRc() As String
            Get
                Return Me._UltimoFicheroEnviadoRc
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoFicheroEnviadoRc, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoFicheroEnviadoRc = value
                    Me.SendPropertyChanged("UltimoFicheroEnviadoRc")
                End If
            End Set
        End Property

        <Column(storage:="_UltimoFicheroEnviadoRcCancelacion", dbType:="NVarChar(50)")> _
        Public Property UltimoFicheroEnviadoRcCancelacion() As String
            Get
                Return Me._UltimoFicheroEnviadoRcCancelacion
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoFicheroEnviadoRcCancelacion, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoFicheroEnviadoRcCancelacion = value
                    Me.SendPropertyChanged("UltimoFicheroEnviadoRcCancelacion")
                End If
            End Set
        End Property

        <Column(storage:="_UltimoFicheroEnviadoRcPerdidasExcesos", dbType:="NVarChar(50)")> _
        Public Property UltimoFicheroEnviadoRcPerdidasExcesos() As String
            Get
                Return Me._UltimoFicheroEnviadoRcPerdidasExcesos
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._UltimoFicheroEnviadoRcPerdidasExcesos, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UltimoFicheroEnviadoRcPerdidasExcesos = value
                    Me.SendPropertyChanged("UltimoFicheroEnviadoRcPerdidasExcesos")
                End If
            End Set
        End Property

        <Column(storage:="_DateAndTimeOfValidationOfEaadRc", dbType:="NVarChar(50)")> _
        Public Property DateAndTimeOfValidationOfEaadRc() As String
            Get
                Return Me._DateAndTimeOfValidationOfEaadRc
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DateAndTimeOfValidationOfEaadRc, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DateAndTimeOfValidationOfEaadRc = value
                    Me.SendPropertyChanged("DateAndTimeOfValidationOfEaadRc")
                End If
            End Set
        End Property

        <Column(storage:="_DateAndTimeOfValidationOfCancellationRc", dbType:="NVarChar(50)")> _
        Public Property DateAndTimeOfValidationOfCancellationRc() As String
            Get
                Return Me._DateAndTimeOfValidationOfCancellationRc
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DateAndTimeOfValidationOfCancellationRc, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DateAndTimeOfValidationOfCancellationRc = value
                    Me.SendPropertyChanged("DateAndTimeOfValidationOfCancellationRc")
                End If
            End Set
        End Property

        <Column(storage:="_DateAndTimeOfValidationOfPerdidasExcesosRc", dbType:="NVarChar(50)")> _
        Public Property DateAndTimeOfValidationOfPerdidasExcesosRc() As String
            Get
                Return Me._DateAndTimeOfValidationOfPerdidasExcesosRc
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._DateAndTimeOfValidationOfPerdidasExcesosRc, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DateAndTimeOfValidationOfPerdidasExcesosRc = value
                    Me.SendPropertyChanged("DateAndTimeOfValidationOfPerdidasExcesosRc")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Rc certificate columns are 50 wide, matching their non-Rc counterparts one for one.
        ''' </summary>
        <Column(storage:="_CertificadoElectronicoRc", dbType:="NVarChar(50)")> _
        Public Property CertificadoElectronicoRc() As String
            Get
                Return Me._CertificadoElectronicoRc
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CertificadoElectronicoRc, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CertificadoElectronicoRc = value
                    Me.SendPropertyChanged("CertificadoElectronicoRc")
                End If
            End Set
        End Property

        <Column(storage:="_CertificadoElectronicoCancelacionRc", dbType:="NVarChar(50)")> _
        Public Property CertificadoElectronicoCancelacionRc() As String
            Get
                Return Me._CertificadoElectronicoCancelacionRc
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CertificadoElectronicoCancelacionRc, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CertificadoElectronicoCancelacionRc = value
                    Me.SendPropertyChanged("CertificadoElectronicoCancelacionRc")
                End If
            End Set
        End Property

        <Column(storage:="_CertificadoElectronicoPerdidasExcesosRc", dbType:="NVarChar(50)")> _
        Public Property CertificadoElectronicoPerdidasExcesosRc() As String
            Get
                Return Me._CertificadoElectronicoPerdidasExcesosRc
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._CertificadoElectronicoPerdidasExcesosRc, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CertificadoElectronicoPerdidasExcesosRc = value
                    Me.SendPropertyChanged("CertificadoElectronicoPerdidasExcesosRc")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Lines match on their own IDDaa column equal to this header's IDDaa. Changing IDDaa on a
        ''' header whose children were already saved under the old key does not move them.
        ''' </summary>
        <Association(Name:="tbDaaCabecera_tbDaaLinea", Storage:="_tbDaaLinea", ThisKey:="IDDaa", OtherKey:="IDDaa")> _
        Public Property tbDaaLinea() As EntitySet(Of tbDaaLinea)
            Get
                ' The getter returns the set itself, not a copy. Add and Remove called on the
                ' returned object go through the attach and detach callbacks, just as entities
                ' given to the setter do.
                Return Me._tbDaaLinea
            End Get
            Set(ByVal value As EntitySet(Of tbDaaLinea))
                ' Assign fills the existing set with the given entities instead of replacing the
                ' field. The attach and detach callbacks wired in the constructor therefore keep
                ' firing for each entity added or removed. Code holding a reference to this set
                ' sees the new content.
                Me._tbDaaLinea.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' Transport details join on IDDaa just as lines do. The setter fills the existing set
        ''' through Assign, which keeps the attach and detach callbacks in use.
        ''' </summary>
        <Association(Name:="tbDaaCabecera_tbDaaDetalleTransporte", Storage:="_tbDaaDetalleTransporte", ThisKey:="IDDaa", OtherKey:="IDDaa")> _
        Public Property tbDaaDetalleTransporte() As EntitySet(Of tbDaaDetalleTransporte)
            Get
                Return Me._tbDaaDetalleTransporte
            End Get
            Set(ByVal value As EntitySet(Of tbDaaDetalleTransporte))
                ' Assign copies the entities out of value, and the set passed in stays a separate
                ' object. Entities added to that object afterwards do not reach this header.
                Me._tbDaaDetalleTransporte.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' Attached documents join on IDDaa. Assign in the setter keeps the same set instance and
        ''' its callbacks.
        ''' </summary>
        <Association(Name:="tbDaaCabecera_tbDaaDetalleDocumento", Storage:="_tbDaaDetalleDocumento", ThisKey:="IDDaa", OtherKey:="IDDaa")> _
        Public Property tbDaaDetalleDocumento() As EntitySet(Of tbDaaDetalleDocumento)
            Get
                Return Me._tbDaaDetalleDocumento
            End Get
            Set(ByVal value As EntitySet(Of tbDaaDetalleDocumento))
                Me._tbDaaDetalleDocumento.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' Control entries join on IDDaa. Assign in the setter keeps the same set instance and its
        ''' callbacks.
        ''' </summary>
        <Association(Name:="tbDaaCabecera_tbDaaControlEMCS", Storage:="_tbDaaControlEMCS", ThisKey:="IDDaa", OtherKey:="IDDaa")> _
        Public Property tbDaaControlEMCS() As EntitySet(Of tbDaaControlEMCS)
            Get
                Return Me._tbDaaControlEMCS
            End Get
            Set(ByVal value As EntitySet(Of tbDaaControlEMCS))
                Me._tbDaaControlEMCS.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' Raised by SendPropertyChanging before every real change, always with the shared args
        ''' that carry an empty name.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after every real change with the name of the property that changed.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is Overridable. An override that does not raise the event hides every change from a
        ''' tracking DataContext. When no handler is attached, RaiseEvent does nothing, so instances
        ''' used without a DataContext work unchanged.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' Handlers run synchronously inside the setter, before the field is written. If one
            ' throws, the exception leaves the setter, the property keeps its old value, and no
            ' PropertyChanged is raised.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' A new args object is created on every call and carries the name passed by the setter.
        ''' Those names are string literals, so renaming a property without updating its literal
        ''' leaves listeners told about a name that no property has.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            ' This runs after the field is written. An exception thrown by a handler here reaches
            ' the caller even though the new value is already stored.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' The tbDaaLinea set calls this for every entity added to it, including entities added
        ''' through Assign. PropertyChanging is raised on this header first, so a tracking
        ''' DataContext sees the header as about to change even though none of its own columns
        ''' change. The child's back-reference is then pointed at this header, which keeps both ends
        ''' of the association in step.
        ''' </summary>
        Private Sub attach_tbDaaLinea(ByVal entity As tbDaaLinea)
            ' Only PropertyChanging is raised here, never PropertyChanged. A listener that watches
            ' only PropertyChanged on the header is therefore not told that a line was added.
            Me.SendPropertyChanging()
            ' The assignment goes through the child's public tbDaaCabecera property, so whatever
            ' that property's setter does on the child side runs now, while the line is being
            ' added to this set.
            entity.tbDaaCabecera = Me
        End Sub

        ''' <summary>
        ''' The tbDaaLinea set calls this when an entity leaves it. Only the child's back-reference
        ''' is cleared here. Nothing in this class deletes the child row, so what happens on submit
        ''' to a removed line is decided outside this class.
        ''' </summary>
        Private Sub detach_tbDaaLinea(ByVal entity As tbDaaLinea)
            ' As in the attach callback, the header raises PropertyChanging with the shared
            ' empty-name args. Listeners cannot tell a removal from any other pending change.
            Me.SendPropertyChanging()
            entity.tbDaaCabecera = Nothing
        End Sub

        ''' <summary>
        ''' This follows the same pattern as attach_tbDaaLinea. PropertyChanging is raised on this
        ''' header, and then the transport detail's back-reference is pointed here.
        ''' </summary>
        Private Sub attach_tbDaaDetalleTransporte(ByVal entity As tbDaaDetalleTransporte)
            Me.SendPropertyChanging()
            entity.tbDaaCabecera = Me
        End Sub

        ''' <summary>
        ''' This only clears the transport detail's back-reference. No row is deleted here.
        ''' </summary>
        Private Sub detach_tbDaaDetalleTransporte(ByVal entity As tbDaaDetalleTransporte)
            Me.SendPropertyChanging()
            entity.tbDaaCabecera = Nothing
        End Sub

        ''' <summary>
        ''' This follows the same pattern as attach_tbDaaLinea, applied to attached documents.
        ''' </summary>
        Private Sub attach_tbDaaDetalleDocumento(ByVal entity As tbDaaDetalleDocumento)
            Me.SendPropertyChanging()
            entity.tbDaaCabecera = Me
        End Sub

        ''' <summary>
        ''' This only clears the attached document's back-reference. No row is deleted here.
        ''' </summary>
        Private Sub detach_tbDaaDetalleDocumento(ByVal entity As tbDaaDetalleDocumento)
            Me.SendPropertyChanging()
            entity.tbDaaCabecera = Nothing
        End Sub

        ''' <summary>
        ''' This follows the same pattern as attach_tbDaaLinea, applied to control entries.
        ''' </summary>
        Private Sub attach_tbDaaControlEMCS(ByVal entity As tbDaaControlEMCS)
            Me.SendPropertyChanging()
            ' Each of the four attach callbacks has the same two steps in the same order. A change
            ' to one would need the same change in the other three to keep the four associations
            ' behaving alike.
            entity.tbDaaCabecera = Me
        End Sub

        ''' <summary>
        ''' This only clears the control entry's back-reference. No row is deleted here.
        ''' </summary>
        Private Sub detach_tbDaaControlEMCS(ByVal entity As tbDaaControlEMCS)
            Me.SendPropertyChanging()
            entity.tbDaaCabecera = Nothing
        End Sub
    End Class
End Namespace
