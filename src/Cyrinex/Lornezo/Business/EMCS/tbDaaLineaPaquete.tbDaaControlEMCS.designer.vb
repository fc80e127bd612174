Namespace Cyrinex.Lornezo.Business.EMCS
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tbDaaLineaPaquete")>  _
Public Class tbDaaLineaPaquete
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _IDDaaLineaPaquete As System.Guid
	
	Private _IDDaaLinea As System.Nullable(Of System.Guid)
	
	Private _IDTipoEmbalaje As String
	
	Private _NumeroBultos As System.Nullable(Of Integer)
	
	Private _IdentificadorPrecinto As String
	
	Private _InformacionPrecinto As String
	
	Private _FechaCreacionAudi As System.Nullable(Of Date)
	
	Private _FechaModificacionAudi As System.Nullable(Of Date)
	
	Private _UsuarioAudi As String
	
	Private _tbDaaLinea As System.Data.Linq.EntityRef(Of tbDaaLinea)
	
	Public Sub New()
		MyBase.New
		Me._tbDaaLinea = CType(Nothing,System.Data.Linq.EntityRef(Of tbDaaLinea))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDDaaLineaPaquete", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property IDDaaLineaPaquete() As System.Guid
		Get
			Return Me._IDDaaLineaPaquete
		End Get
		Set
			If ((Me._IDDaaLineaPaquete = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._IDDaaLineaPaquete = value
				Me.SendPropertyChanged("IDDaaLineaPaquete")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDDaaLinea", DbType:="UniqueIdentifier")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTipoEmbalaje", DbType:="NVarChar(10)")>  _
	Public Property IDTipoEmbalaje() As String
		Get
			Return Me._IDTipoEmbalaje
		End Get
		Set
			If (String.Equals(Me._IDTipoEmbalaje, value) = false) Then
				Me.SendPropertyChanging
				Me._IDTipoEmbalaje = value
				Me.SendPropertyChanged("IDTipoEmbalaje")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NumeroBultos", DbType:="Int")>  _
	Public Property NumeroBultos() As System.Nullable(Of Integer)
		Get
			Return Me._NumeroBultos
		End Get
		Set
			If (Me._NumeroBultos.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._NumeroBultos = value
				Me.SendPropertyChanged("NumeroBultos")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IdentificadorPrecinto", DbType:="NVarChar(80)")>  _
	Public Property IdentificadorPrecinto() As String
		Get
			Return Me._IdentificadorPrecinto
		End Get
		Set
			If (String.Equals(Me._IdentificadorPrecinto, value) = false) Then
				Me.SendPropertyChanging
				Me._IdentificadorPrecinto = value
				Me.SendPropertyChanged("IdentificadorPrecinto")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_InformacionPrecinto", DbType:="NVarChar(300)")>  _
	Public Property InformacionPrecinto() As String
		Get
			Return Me._InformacionPrecinto
		End Get
		Set
			If (String.Equals(Me._InformacionPrecinto, value) = false) Then
				Me.SendPropertyChanging
				Me._InformacionPrecinto = value
				Me.SendPropertyChanged("InformacionPrecinto")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FechaCreacionAudi", DbType:="DateTime")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FechaModificacionAudi", DbType:="DateTime")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UsuarioAudi", DbType:="NVarChar(75)")>  _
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbDaaLinea_tbDaaLineaPaquete", Storage:="_tbDaaLinea", ThisKey:="IDDaaLinea", OtherKey:="IDDaaLinea", IsForeignKey:=true)>  _
	Public Property tbDaaLinea() As tbDaaLinea
		Get
			Return Me._tbDaaLinea.Entity
		End Get
		Set
			Dim previousValue As tbDaaLinea = Me._tbDaaLinea.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tbDaaLinea.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._tbDaaLinea.Entity = Nothing
					previousValue.tbDaaLineaPaquete.Remove(Me)
				End If
				Me._tbDaaLinea.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.tbDaaLineaPaquete.Add(Me)
					Me._IDDaaLinea = value.IDDaaLinea
				Else
					Me._IDDaaLinea = CType(Nothing,System.Nullable(Of System.Guid))
				End If
				Me.SendPropertyChanged("tbDaaLinea")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tbDaaControlEMCS")>  _
Public Class tbDaaControlEMCS
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _IDDaaControl As System.Guid
	
	Private _IDDaa As System.Guid
	
	Private _Fichero As String
	
	Private _FicheroProcesado As String
	
	Private _MessageIdentifierLornezo As String
	
	Private _MessageIdentifierAEAT As String
	
	Private _CodigoError As String
	
	Private _DescError As String
	
	Private _LocalizacionError As String
	
	Private _ValorOriginal As String
	
	Private _FechaCreacionAudi As System.Nullable(Of Date)
	
	Private _FechaModificacionAudi As System.Nullable(Of Date)
	
	Private _UsuarioAudi As String
	
	Private _tbDaaCabecera As System.Data.Linq.EntityRef(Of tbDaaCabecera)
	
	Public Sub New()
		MyBase.New
		Me._tbDaaCabecera = CType(Nothing,System.Data.Linq.EntityRef(Of tbDaaCabecera))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDDaaControl", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property IDDaaControl() As System.Guid
		Get
			Return Me._IDDaaControl
		End Get
		Set
			If ((Me._IDDaaControl = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._IDDaaControl = value
				Me.SendPropertyChanged("IDDaaControl")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDDaa", DbType:="UniqueIdentifier NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Fichero", DbType:="NVarChar(200)")>  _
	Public Property Fichero() As String
		Get
			Return Me._Fichero
		End Get
		Set
			If (String.Equals(Me._Fichero, value) = false) Then
				Me.SendPropertyChanging
				Me._Fichero = value
				Me.SendPropertyChanged("Fichero")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FicheroProcesado", DbType:="NVarChar(200)")>  _
	Public Property FicheroProcesado() As String
		Get
			Return Me._FicheroProcesado
		End Get
		Set
			If (String.Equals(Me._FicheroProcesado, value) = false) Then
				Me.SendPropertyChanging
				Me._FicheroProcesado = value
				Me.SendPropertyChanged("FicheroProcesado")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MessageIdentifierLornezo", DbType:="NVarChar(50)")>  _
	Public Property MessageIdentifierLornezo() As String
		Get
			Return Me._MessageIdentifierLornezo
		End Get
		Set
			If (String.Equals(Me._MessageIdentifierLornezo, value) = false) Then
				Me.SendPropertyChanging
				Me._MessageIdentifierLornezo = value
				Me.SendPropertyChanged("MessageIdentifierLornezo")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MessageIdentifierAEAT", DbType:="NVarChar(50)")>  _
	Public Property MessageIdentifierAEAT() As String
		Get
			Return Me._MessageIdentifierAEAT
		End Get
		Set
			If (String.Equals(Me._MessageIdentifierAEAT, value) = false) Then
				Me.SendPropertyChanging
				Me._MessageIdentifierAEAT = value
				Me.SendPropertyChanged("MessageIdentifierAEAT")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CodigoError", DbType:="NVarChar(200)")>  _
	Public Property CodigoError() As String
		Get
			Return Me._CodigoError
		End Get
		Set
			If (String.Equals(Me._CodigoError, value) = false) Then
				Me.SendPropertyChanging
				Me._CodigoError = value
				Me.SendPropertyChanged("CodigoError")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DescError", DbType:="NVarChar(500)")>  _
	Public Property DescError() As String
		Get
			Return Me._DescError
		End Get
		Set
			If (String.Equals(Me._DescError, value) = false) Then
				Me.SendPropertyChanging
				Me._DescError = value
				Me.SendPropertyChanged("DescError")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LocalizacionError", DbType:="NVarChar(200)")>  _
	Public Property LocalizacionError() As String
		Get
			Return Me._LocalizacionError
		End Get
		Set
			If (String.Equals(Me._LocalizacionError, value) = false) Then
				Me.SendPropertyChanging
				Me._LocalizacionError = value
				Me.SendPropertyChanged("LocalizacionError")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ValorOriginal", DbType:="NVarChar(200)")>  _
	Public Property ValorOriginal() As String
		Get
			Return Me._ValorOriginal
		End Get
		Set
			If (String.Equals(Me._ValorOriginal, value) = false) Then
				Me.SendPropertyChanging
				Me._ValorOriginal = value
				Me.SendPropertyChanged("ValorOriginal")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FechaCreacionAudi", DbType:="DateTime")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FechaModificacionAudi", DbType:="DateTime")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UsuarioAudi", DbType:="NVarChar(75)")>  _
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbDaaCabecera_tbDaaControlEMCS", Storage:="_tbDaaCabecera", ThisKey:="IDDaa", OtherKey:="IDDaa", IsForeignKey:=true)>  _
	Public Property tbDaaCabecera() As tbDaaCabecera
		Get
			Return Me._tbDaaCabecera.Entity
		End Get
		Set
			Dim previousValue As tbDaaCabecera = Me._tbDaaCabecera.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tbDaaCabecera.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._tbDaaCabecera.Entity = Nothing
					previousValue.tbDaaControlEMCS.Remove(Me)
				End If
				Me._tbDaaCabecera.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.tbDaaControlEMCS.Add(Me)
					Me._IDDaa = value.IDDaa
				Else
					Me._IDDaa = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("tbDaaCabecera")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

End Namespace
