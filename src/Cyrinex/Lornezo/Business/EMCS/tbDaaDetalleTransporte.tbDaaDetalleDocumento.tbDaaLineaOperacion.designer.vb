Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Namespace Cyrinex.Lornezo.Business.EMCS
	
	<Table(Name:="dbo.tbDaaDetalleTransporte")>  _
	Public Class tbDaaDetalleTransporte
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _IDDaaDetalleTransporte As System.Guid
		
		Private _IDDaa As System.Guid
		
		Private _UnidadTransporte As String
		
		Private _IdentidadUnidadTransporte As String
		
		Private _IdentidadPrecintoComercial As String
		
		Private _DescComplementaria As String
		
		Private _DescPrecintoComercial As String
		
		Private _FechaCreacionAudi As System.Nullable(Of Date)
		
		Private _FechaModificacionAudi As System.Nullable(Of Date)
		
		Private _UsuarioAudi As String
		
		Private _MedioTransporteInterno As String
		
		Private _IDPaisTransporteInterno As String
		
		Private _ISOPaisTransporteInterno As String
		
		Private _tbDaaCabecera As EntityRef(Of tbDaaCabecera)
		
		Public Sub New()
			MyBase.New
			Me._tbDaaCabecera = CType(Nothing,EntityRef(Of tbDaaCabecera))
		End Sub
		
		<Column(Storage:="_IDDaaDetalleTransporte", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
		Public Property IDDaaDetalleTransporte() As System.Guid
			Get
				Return Me._IDDaaDetalleTransporte
			End Get
			Set
				If ((Me._IDDaaDetalleTransporte = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._IDDaaDetalleTransporte = value
					Me.SendPropertyChanged("IDDaaDetalleTransporte")
				End If
			End Set
		End Property
		
		<Column(Storage:="_IDDaa", DbType:="UniqueIdentifier NOT NULL")>  _
		Public Property IDDaa() As System.Guid
			Get
				Return Me._IDDaa
			End Get
			Set
				If ((Me._IDDaa = value)  _
							= false) Then
					If Me._tbDaaCabecera.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._IDDaa = value
					Me.SendPropertyChanged("IDDaa")
				End If
			End Set
		End Property
		
		<Column(Storage:="_UnidadTransporte", DbType:="NVarChar(10)")>  _
		Public Property UnidadTransporte() As String
			Get
				Return Me._UnidadTransporte
			End Get
			Set
				If (String.Equals(Me._UnidadTransporte, value) = false) Then
					Me.SendPropertyChanging
					Me._UnidadTransporte = value
					Me.SendPropertyChanged("UnidadTransporte")
				End If
			End Set
		End Property
		
		<Column(Storage:="_IdentidadUnidadTransporte", DbType:="NVarChar(50)")>  _
		Public Property IdentidadUnidadTransporte() As String
			Get
				Return Me._IdentidadUnidadTransporte
			End Get
			Set
				If (String.Equals(Me._IdentidadUnidadTransporte, value) = false) Then
					Me.SendPropertyChanging
					Me._IdentidadUnidadTransporte = value
					Me.SendPropertyChanged("IdentidadUnidadTransporte")
				End If
			End Set
		End Property
		
		<Column(Storage:="_IdentidadPrecintoComercial", DbType:="NVarChar(50)")>  _
		Public Property IdentidadPrecintoComercial() As String
			Get
				Return Me._IdentidadPrecintoComercial
			End Get
			Set
				If (String.Equals(Me._IdentidadPrecintoComercial, value) = false) Then
					Me.SendPropertyChanging
					Me._IdentidadPrecintoComercial = value
					Me.SendPropertyChanged("IdentidadPrecintoComercial")
				End If
			End Set
		End Property
		
		<Column(Storage:="_DescComplementaria", DbType:="NVarChar(250)")>  _
		Public Property DescComplementaria() As String
			Get
				Return Me._DescComplementaria
			End Get
			Set
				If (String.Equals(Me._DescComplementaria, value) = false) Then
					Me.SendPropertyChanging
					Me._DescComplementaria = value
					Me.SendPropertyChanged("DescComplementaria")
				End If
			End Set
		End Property
		
		<Column(Storage:="_DescPrecintoComercial", DbType:="NVarChar(250)")>  _
		Public Property DescPrecintoComercial() As String
			Get
				Return Me._DescPrecintoComercial
			End Get
			Set
				If (String.Equals(Me._DescPrecintoComercial, value) = false) Then
					Me.SendPropertyChanging
					Me._DescPrecintoComercial = value
					Me.SendPropertyChanged("DescPrecintoComercial")
				End If
			End Set
		End Property
		
		<Column(Storage:="_FechaCreacionAudi", DbType:="DateTime")>  _
		Public Property FechaCreacionAudi() As System.Nullable(Of Date)
			Get
				Return Me._FechaCreacionAudi
			End Get
			Set
				If (Me._FechaCreacionAudi.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._FechaCreacionAudi = value
					Me.SendPropertyChanged("FechaCreacionAudi")
				End If
			End Set
		End Property
		
		<Column(Storage:="_FechaModificacionAudi", DbType:="DateTime")>  _
		Public Property FechaModificacionAudi() As System.Nullable(Of Date)
			Get
				Return Me._FechaModificacionAudi
			End Get
			Set
				If (Me._FechaModificacionAudi.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._FechaModificacionAudi = value
					Me.SendPropertyChanged("FechaModificacionAudi")
				End If
			End Set
		End Property
		
		<Column(Storage:="_UsuarioAudi", DbType:="NVarChar(75)")>  _
		Public Property UsuarioAudi() As String
			Get
				Return Me._UsuarioAudi
			End Get
			Set
				If (String.Equals(Me._UsuarioAudi, value) = false) Then
					Me.SendPropertyChanging
					Me._UsuarioAudi = value
					Me.SendPropertyChanged("UsuarioAudi")
				End If
			End Set
		End Property
		
		<Column(Storage:="_MedioTransporteInterno", DbType:="NVarChar(10)")>  _
		Public Property MedioTransporteInterno() As String
			Get
				Return Me._MedioTransporteInterno
			End Get
			Set
				If (String.Equals(Me._MedioTransporteInterno, value) = false) Then
					Me.SendPropertyChanging
					Me._MedioTransporteInterno = value
					Me.SendPropertyChanged("MedioTransporteInterno")
				End If
			End Set
		End Property
		
		<Column(Storage:="_IDPaisTransporteInterno", DbType:="NVarChar(10)")>  _
		Public Property IDPaisTransporteInterno() As String
			Get
				Return Me._IDPaisTransporteInterno
			End Get
			Set
				If (String.Equals(Me._IDPaisTransporteInterno, value) = false) Then
					Me.SendPropertyChanging
					Me._IDPaisTransporteInterno = value
					Me.SendPropertyChanged("IDPaisTransporteInterno")
				End If
			End Set
		End Property
		
		<Column(Storage:="_ISOPaisTransporteInterno", DbType:="NVarChar(5)")>  _
		Public Property ISOPaisTransporteInterno() As String
			Get
				Return Me._ISOPaisTransporteInterno
			End Get
			Set
				If (String.Equals(Me._ISOPaisTransporteInterno, value) = false) Then
					Me.SendPropertyChanging
					Me._ISOPaisTransporteInterno = value
					Me.SendPropertyChanged("ISOPaisTransporteInterno")
				End If
			End Set
		End Property
		
		<Association(Name:="tbDaaCabecera_tbDaaDetalleTransporte", Storage:="_tbDaaCabecera", ThisKey:="IDDaa", OtherKey:="IDDaa", IsForeignKey:=true)>  _
		Public Property tbDaaCabecera() As tbDaaCabecera
			Get
				Return Me._tbDaaCabecera.Entity
			End Get
			Set
				Dim previousValue As tbDaaCabecera = Me._tbDaaCabecera.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._tbDaaCabecera.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._tbDaaCabecera.Entity = Nothing
						previousValue.tbDaaDetalleTransporte.Remove(Me)
					End If
					Me._tbDaaCabecera.Entity = value
					If (Not (value) Is Nothing) Then
						value.tbDaaDetalleTransporte.Add(Me)
						Me._IDDaa = value.IDDaa
					Else
						Me._IDDaa = CType(Nothing,System.Guid)
					End If
					Me.SendPropertyChanged("tbDaaCabecera")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Table(Name:="dbo.tbDaaDetalleDocumento")>  _
	Public Class tbDaaDetalleDocumento
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _IDDaaDetalleDocumento As System.Guid
		
		Private _IDDaa As System.Guid
		
		Private _Descripcion As String
		
		Private _ReferenciaDoc As String
		
		Private _FechaCreacionAudi As System.Nullable(Of Date)
		
		Private _FechaModificacionAudi As System.Nullable(Of Date)
		
		Private _UsuarioAudi As String
		
		Private _TipoDocumentoInterno As String
		
		Private _NumeroDocumentoInterno As String
		
		Private _FechaEmisionInterno As System.Nullable(Of Date)
		
		Private _OrganismoEmisorInterno As String
		
		Private _tbDaaCabecera As EntityRef(Of tbDaaCabecera)
		
		Public Sub New()
			MyBase.New
			Me._tbDaaCabecera = CType(Nothing,EntityRef(Of tbDaaCabecera))
		End Sub
		
		<Column(Storage:="_IDDaaDetalleDocumento", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
		Public Property IDDaaDetalleDocumento() As System.Guid
			Get
				Return Me._IDDaaDetalleDocumento
			End Get
			Set
				If ((Me._IDDaaDetalleDocumento = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._IDDaaDetalleDocumento = value
					Me.SendPropertyChanged("IDDaaDetalleDocumento")
				End If
			End Set
		End Property
		
		<Column(Storage:="_IDDaa", DbType:="UniqueIdentifier NOT NULL")>  _
		Public Property IDDaa() As System.Guid
			Get
				Return Me._IDDaa
			End Get
			Set
				If ((Me._IDDaa = value)  _
							= false) Then
					If Me._tbDaaCabecera.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._IDDaa = value
					Me.SendPropertyChanged("IDDaa")
				End If
			End Set
		End Property
		
		<Column(Storage:="_Descripcion", DbType:="NVarChar(300)")>  _
		Public Property Descripcion() As String
			Get
				Return Me._Descripcion
			End Get
			Set
				If (String.Equals(Me._Descripcion, value) = false) Then
					Me.SendPropertyChanging
					Me._Descripcion = value
					Me.SendPropertyChanged("Descripcion")
				End If
			End Set
		End Property
		
		<Column(Storage:="_ReferenciaDoc", DbType:="NVarChar(100)")>  _
		Public Property ReferenciaDoc() As String
			Get
				Return Me._ReferenciaDoc
			End Get
			Set
				If (String.Equals(Me._ReferenciaDoc, value) = false) Then
					Me.SendPropertyChanging
					Me._ReferenciaDoc = value
					Me.SendPropertyChanged("ReferenciaDoc")
				End If
			End Set
		End Property
		
		<Column(Storage:="_FechaCreacionAudi", DbType:="DateTime")>  _
		Public Property FechaCreacionAudi() As System.Nullable(Of Date)
			Get
				Return Me._FechaCreacionAudi
			End Get
			Set
				If (Me._FechaCreacionAudi.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._FechaCreacionAudi = value
					Me.SendPropertyChanged("FechaCreacionAudi")
				End If
			End Set
		End Property
		
		<Column(Storage:="_FechaModificacionAudi", DbType:="DateTime")>  _
		Public Property FechaModificacionAudi() As System.Nullable(Of Date)
			Get
				Return Me._FechaModificacionAudi
			End Get
			Set
				If (Me._FechaModificacionAudi.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._FechaModificacionAudi = value
					Me.SendPropertyChanged("FechaModificacionAudi")
				End If
			End Set
		End Property
		
		<Column(Storage:="_UsuarioAudi", DbType:="NVarChar(75)")>  _
		Public Property UsuarioAudi() As String
			Get
				Return Me._UsuarioAudi
			End Get
			Set
				If (String.Equals(Me._UsuarioAudi, value) = false) Then
					Me.SendPropertyChanging
					Me._UsuarioAudi = value
					Me.SendPropertyChanged("UsuarioAudi")
				End If
			End Set
		End Property
		
		<Column(Storage:="_TipoDocumentoInterno", DbType:="NVarChar(25)")>  _
		Public Property TipoDocumentoInterno() As String
			Get
				Return Me._TipoDocumentoInterno
			End Get
			Set
				If (String.Equals(Me._TipoDocumentoInterno, value) = false) Then
					Me.SendPropertyChanging
					Me._TipoDocumentoInterno = value
					Me.SendPropertyChanged("TipoDocumentoInterno")
				End If
			End Set
		End Property
		
		<Column(Storage:="_NumeroDocumentoInterno", DbType:="NVarChar(200)")>  _
		Public Property NumeroDocumentoInterno() As String
			Get
				Return Me._NumeroDocumentoInterno
			End Get
			Set
				If (String.Equals(Me._NumeroDocumentoInterno, value) = false) Then
					Me.SendPropertyChanging
					Me._NumeroDocumentoInterno = value
					Me.SendPropertyChanged("NumeroDocumentoInterno")
				End If
			End Set
		End Property
		
		<Column(Storage:="_FechaEmisionInterno", DbType:="DateTime")>  _
		Public Property FechaEmisionInterno() As System.Nullable(Of Date)
			Get
				Return Me._FechaEmisionInterno
			End Get
			Set
				If (Me._FechaEmisionInterno.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._FechaEmisionInterno = value
					Me.SendPropertyChanged("FechaEmisionInterno")
				End If
			End Set
		End Property
		
		<Column(Storage:="_OrganismoEmisorInterno", DbType:="NVarChar(50)")>  _
		Public Property OrganismoEmisorInterno() As String
			Get
				Return Me._OrganismoEmisorInterno
			End Get
			Set
				If (String.Equals(Me._OrganismoEmisorInterno, value) = false) Then
					Me.SendPropertyChanging
					Me._OrganismoEmisorInterno = value
					Me.SendPropertyChanged("OrganismoEmisorInterno")
				End If
			End Set
		End Property
		
		<Association(Name:="tbDaaCabecera_tbDaaDetalleDocumento", Storage:="_tbDaaCabecera", ThisKey:="IDDaa", OtherKey:="IDDaa", IsForeignKey:=true)>  _
		Public Property tbDaaCabecera() As tbDaaCabecera
			Get
				Return Me._tbDaaCabecera.Entity
			End Get
			Set
				Dim previousValue As tbDaaCabecera = Me._tbDaaCabecera.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._tbDaaCabecera.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._tbDaaCabecera.Entity = Nothing
						previousValue.tbDaaDetalleDocumento.Remove(Me)
					End If
					Me._tbDaaCabecera.Entity = value
					If (Not (value) Is Nothing) Then
						value.tbDaaDetalleDocumento.Add(Me)
						Me._IDDaa = value.IDDaa
					Else
						Me._IDDaa = CType(Nothing,System.Guid)
					End If
					Me.SendPropertyChanged("tbDaaCabecera")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Table(Name:="dbo.tbDaaLineaOperacion")>  _
	Public Class tbDaaLineaOperacion
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _IDDaaLineaOperacion As System.Guid
		
		Private _IDDaaLinea As System.Nullable(Of System.Guid)
		
		Private _CodigoManipulacionVitivinicola As String
		
		Private _FechaCreacionAudi As System.Nullable(Of Date)
		
		Private _FechaModificacionAudi As System.Nullable(Of Date)
		
		Private _UsuarioAudi As String
		
		Private _tbDaaLinea As EntityRef(Of tbDaaLinea)
		
		Public Sub New()
			MyBase.New
			Me._tbDaaLinea = CType(Nothing,EntityRef(Of tbDaaLinea))
		End Sub
		
		<Column(Storage:="_IDDaaLineaOperacion", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
		Public Property IDDaaLineaOperacion() As System.Guid
			Get
				Return Me._IDDaaLineaOperacion
			End Get
			Set
				If ((Me._IDDaaLineaOperacion = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._IDDaaLineaOperacion = value
					Me.SendPropertyChanged("IDDaaLineaOperacion")
				End If
			End Set
		End Property
		
		<Column(Storage:="_IDDaaLinea", DbType:="UniqueIdentifier")>  _
		Public Property IDDaaLinea() As System.Nullable(Of System.Guid)
			Get
				Return Me._IDDaaLinea
			End Get
			Set
				If (Me._IDDaaLinea.Equals(value) = false) Then
					If Me._tbDaaLinea.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._IDDaaLinea = value
					Me.SendPropertyChanged("IDDaaLinea")
				End If
			End Set
		End Property
		
		<Column(Storage:="_CodigoManipulacionVitivinicola", DbType:="NVarChar(10)")>  _
		Public Property CodigoManipulacionVitivinicola() As String
			Get
				Return Me._CodigoManipulacionVitivinicola
			End Get
			Set
				If (String.Equals(Me._CodigoManipulacionVitivinicola, value) = false) Then
					Me.SendPropertyChanging
					Me._CodigoManipulacionVitivinicola = value
					Me.SendPropertyChanged("CodigoManipulacionVitivinicola")
				End If
			End Set
		End Property
		
		<Column(Storage:="_FechaCreacionAudi", DbType:="DateTime")>  _
		Public Property FechaCreacionAudi() As System.Nullable(Of Date)
			Get
				Return Me._FechaCreacionAudi
			End Get
			Set
				If (Me._FechaCreacionAudi.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._FechaCreacionAudi = value
					Me.SendPropertyChanged("FechaCreacionAudi")
				End If
			End Set
		End Property
		
		<Column(Storage:="_FechaModificacionAudi", DbType:="DateTime")>  _
		Public Property FechaModificacionAudi() As System.Nullable(Of Date)
			Get
				Return Me._FechaModificacionAudi
			End Get
			Set
				If (Me._FechaModificacionAudi.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._FechaModificacionAudi = value
					Me.SendPropertyChanged("FechaModificacionAudi")
				End If
			End Set
		End Property
		
		<Column(Storage:="_UsuarioAudi", DbType:="NVarChar(75)")>  _
		Public Property UsuarioAudi() As String
			Get
				Return Me._UsuarioAudi
			End Get
			Set
				If (String.Equals(Me._UsuarioAudi, value) = false) Then
					Me.SendPropertyChanging
					Me._UsuarioAudi = value
					Me.SendPropertyChanged("UsuarioAudi")
				End If
			End Set
		End Property
		
		<Association(Name:="tbDaaLinea_tbDaaLineaOperacion", Storage:="_tbDaaLinea", ThisKey:="IDDaaLinea", OtherKey:="IDDaaLinea", IsForeignKey:=true)>  _
		Public Property tbDaaLinea() As tbDaaLinea
			Get
				Return Me._tbDaaLinea.Entity
			End Get
			Set
				Dim previousValue As tbDaaLinea = Me._tbDaaLinea.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._tbDaaLinea.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._tbDaaLinea.Entity = Nothing
						previousValue.tbDaaLineaOperacion.Remove(Me)
					End If
					Me._tbDaaLinea.Entity = value
					If (Not (value) Is Nothing) Then
						value.tbDaaLineaOperacion.Add(Me)
						Me._IDDaaLinea = value.IDDaaLinea
					Else
						Me._IDDaaLinea = CType(Nothing,System.Nullable(Of System.Guid))
					End If
					Me.SendPropertyChanged("tbDaaLinea")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
End Namespace
