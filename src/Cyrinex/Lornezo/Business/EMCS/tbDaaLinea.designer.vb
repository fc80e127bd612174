Imports System.ComponentModel
Imports System.Data.Linq


Namespace Cyrinex.Lornezo.Business.EMCS
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tbDaaLinea")>  _
Public Class tbDaaLinea
    Implements INotifyPropertyChanging, INotifyPropertyChanged

	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _IDDaaLinea As System.Guid

	Private _IDDaa As System.Guid

	Private _NumeroRegistro As String

	Private _CodigoProductoImpuestos As String

	Private _CodNC1 As String

	Private _Volumen_litros As System.Nullable(Of Decimal)

	Private _PesoBruto_Kg As System.Nullable(Of Decimal)

	Private _PesoNeto_Kg As System.Nullable(Of Decimal)

	Private _Grado As System.Nullable(Of Decimal)

	Private _GradoPlat As System.Nullable(Of Decimal)

	Private _MarcaFiscal As String

	Private _MarcaFiscalFlag As String

	Private _DiseñoOrigen As String

	Private _TamanoProductor As String

	Private _Densidad As System.Nullable(Of Decimal)

	Private _Descripcion As String

	Private _NombreMarca As String

	Private _EpigrafeProducto As String

	Private _CategoriaProductoVitivinicola As String

	Private _CodigoZonaVitivinicola As String

	Private _InfoExtraVitivinicola As String

	Private _CodigoBiocarburante As String

	Private _PorcentajeBiocarburante As System.Nullable(Of Decimal)

	Private _IDPartidaEstadistica As String

	Private _IDUdMedida As String

	Private _TienePerdidasExcesos As Boolean

	Private _DescAnalisisPerExc As String

	Private _SeguimientoOrigen As String

	Private _IDLinea As System.Nullable(Of Integer)

	Private _IDCabecera As System.Nullable(Of Integer)

	Private _IDBaseDatos As System.Nullable(Of System.Guid)

	Private _TipoOrigen As String

	Private _FechaCreacionAudi As System.Nullable(Of Date)

	Private _FechaModificacionAudi As System.Nullable(Of Date)

	Private _UsuarioAudi As String

	Private _IDPaisOrigen As String

	Private _OtraInformacion As String

	Private _QExcesoFalta As Decimal

	Private _QRechazada As Decimal

	Private _RazonInsatisfaccion As Integer

	Private _tbDaaLineaOperacion As EntitySet(Of tbDaaLineaOperacion)

	Private _tbDaaLineaPaquete As EntitySet(Of tbDaaLineaPaquete)

	Private _tbDaaCabecera As EntityRef(Of tbDaaCabecera)
	
	Public Sub New()
		MyBase.New
		Me._tbDaaLineaOperacion = New EntitySet(Of tbDaaLineaOperacion)(AddressOf Me.attach_tbDaaLineaOperacion, AddressOf Me.detach_tbDaaLineaOperacion)
		Me._tbDaaLineaPaquete = New EntitySet(Of tbDaaLineaPaquete)(AddressOf Me.attach_tbDaaLineaPaquete, AddressOf Me.detach_tbDaaLineaPaquete)
		Me._tbDaaCabecera = Nothing
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDDaaLinea", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property IDDaaLinea() As System.Guid
		Get
			Return Me._IDDaaLinea
		End Get
		Set
			If ((Me._IDDaaLinea = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._IDDaaLinea = value
				Me.SendPropertyChanged("IDDaaLinea")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NumeroRegistro", DbType:="NVarChar(10)")>  _
	Public Property NumeroRegistro() As String
		Get
			Return Me._NumeroRegistro
		End Get
		Set
			If (String.Equals(Me._NumeroRegistro, value) = false) Then
				Me.SendPropertyChanging
				Me._NumeroRegistro = value
				Me.SendPropertyChanged("NumeroRegistro")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CodigoProductoImpuestos", DbType:="NVarChar(10)")>  _
	Public Property CodigoProductoImpuestos() As String
		Get
			Return Me._CodigoProductoImpuestos
		End Get
		Set
			If (String.Equals(Me._CodigoProductoImpuestos, value) = false) Then
				Me.SendPropertyChanging
				Me._CodigoProductoImpuestos = value
				Me.SendPropertyChanged("CodigoProductoImpuestos")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CodNC1", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
	Public Property CodNC1() As String
		Get
			Return Me._CodNC1
		End Get
		Set
			If (String.Equals(Me._CodNC1, value) = false) Then
				Me.SendPropertyChanging
				Me._CodNC1 = value
				Me.SendPropertyChanged("CodNC1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Volumen_litros", DbType:="Decimal(23,8)")>  _
	Public Property Volumen_litros() As System.Nullable(Of Decimal)
		Get
			Return Me._Volumen_litros
		End Get
		Set
			If (Me._Volumen_litros.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Volumen_litros = value
				Me.SendPropertyChanged("Volumen_litros")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PesoBruto_Kg", DbType:="Decimal(23,8)")>  _
	Public Property PesoBruto_Kg() As System.Nullable(Of Decimal)
		Get
			Return Me._PesoBruto_Kg
		End Get
		Set
			If (Me._PesoBruto_Kg.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._PesoBruto_Kg = value
				Me.SendPropertyChanged("PesoBruto_Kg")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PesoNeto_Kg", DbType:="Decimal(23,8)")>  _
	Public Property PesoNeto_Kg() As System.Nullable(Of Decimal)
		Get
			Return Me._PesoNeto_Kg
		End Get
		Set
			If (Me._PesoNeto_Kg.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._PesoNeto_Kg = value
				Me.SendPropertyChanged("PesoNeto_Kg")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Grado", DbType:="Decimal(23,8)")>  _
	Public Property Grado() As System.Nullable(Of Decimal)
		Get
			Return Me._Grado
		End Get
		Set
			If (Me._Grado.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Grado = value
				Me.SendPropertyChanged("Grado")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GradoPlat", DbType:="Decimal(23,8)")>  _
	Public Property GradoPlat() As System.Nullable(Of Decimal)
		Get
			Return Me._GradoPlat
		End Get
		Set
			If (Me._GradoPlat.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._GradoPlat = value
				Me.SendPropertyChanged("GradoPlat")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MarcaFiscal", DbType:="NVarChar(25)")>  _
	Public Property MarcaFiscal() As String
		Get
			Return Me._MarcaFiscal
		End Get
		Set
			If (String.Equals(Me._MarcaFiscal, value) = false) Then
				Me.SendPropertyChanging
				Me._MarcaFiscal = value
				Me.SendPropertyChanged("MarcaFiscal")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MarcaFiscalFlag", DbType:="NVarChar(25)")>  _
	Public Property MarcaFiscalFlag() As String
		Get
			Return Me._MarcaFiscalFlag
		End Get
		Set
			If (String.Equals(Me._MarcaFiscalFlag, value) = false) Then
				Me.SendPropertyChanging
				Me._MarcaFiscalFlag = value
				Me.SendPropertyChanged("MarcaFiscalFlag")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DiseñoOrigen", DbType:="NVarChar(25)")>  _
	Public Property DiseñoOrigen() As String
		Get
			Return Me._DiseñoOrigen
		End Get
		Set
			If (String.Equals(Me._DiseñoOrigen, value) = false) Then
				Me.SendPropertyChanging
				Me._DiseñoOrigen = value
				Me.SendPropertyChanged("DiseñoOrigen")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TamanoProductor", DbType:="NVarChar(25)")>  _
	Public Property TamanoProductor() As String
		Get
			Return Me._TamanoProductor
		End Get
		Set
			If (String.Equals(Me._TamanoProductor, value) = false) Then
				Me.SendPropertyChanging
				Me._TamanoProductor = value
				Me.SendPropertyChanged("TamanoProductor")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Densidad", DbType:="Decimal(23,8)")>  _
	Public Property Densidad() As System.Nullable(Of Decimal)
		Get
			Return Me._Densidad
		End Get
		Set
			If (Me._Densidad.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Densidad = value
				Me.SendPropertyChanged("Densidad")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Descripcion", DbType:="NVarChar(1000)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NombreMarca", DbType:="NVarChar(300)")>  _
	Public Property NombreMarca() As String
		Get
			Return Me._NombreMarca
		End Get
		Set
			If (String.Equals(Me._NombreMarca, value) = false) Then
				Me.SendPropertyChanging
				Me._NombreMarca = value
				Me.SendPropertyChanged("NombreMarca")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EpigrafeProducto", DbType:="NVarChar(10)")>  _
	Public Property EpigrafeProducto() As String
		Get
			Return Me._EpigrafeProducto
		End Get
		Set
			If (String.Equals(Me._EpigrafeProducto, value) = false) Then
				Me.SendPropertyChanging
				Me._EpigrafeProducto = value
				Me.SendPropertyChanged("EpigrafeProducto")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CategoriaProductoVitivinicola", DbType:="NVarChar(10)")>  _
	Public Property CategoriaProductoVitivinicola() As String
		Get
			Return Me._CategoriaProductoVitivinicola
		End Get
		Set
			If (String.Equals(Me._CategoriaProductoVitivinicola, value) = false) Then
				Me.SendPropertyChanging
				Me._CategoriaProductoVitivinicola = value
				Me.SendPropertyChanged("CategoriaProductoVitivinicola")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CodigoZonaVitivinicola", DbType:="NVarChar(10)")>  _
	Public Property CodigoZonaVitivinicola() As String
		Get
			Return Me._CodigoZonaVitivinicola
		End Get
		Set
			If (String.Equals(Me._CodigoZonaVitivinicola, value) = false) Then
				Me.SendPropertyChanging
				Me._CodigoZonaVitivinicola = value
				Me.SendPropertyChanged("CodigoZonaVitivinicola")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_InfoExtraVitivinicola", DbType:="NVarChar(600)")>  _
	Public Property InfoExtraVitivinicola() As String
		Get
			Return Me._InfoExtraVitivinicola
		End Get
		Set
			If (String.Equals(Me._InfoExtraVitivinicola, value) = false) Then
				Me.SendPropertyChanging
				Me._InfoExtraVitivinicola = value
				Me.SendPropertyChanged("InfoExtraVitivinicola")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CodigoBiocarburante", DbType:="NVarChar(10)")>  _
	Public Property CodigoBiocarburante() As String
		Get
			Return Me._CodigoBiocarburante
		End Get
		Set
			If (String.Equals(Me._CodigoBiocarburante, value) = false) Then
				Me.SendPropertyChanging
				Me._CodigoBiocarburante = value
				Me.SendPropertyChanged("CodigoBiocarburante")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PorcentajeBiocarburante", DbType:="Decimal(23,8)")>  _
	Public Property PorcentajeBiocarburante() As System.Nullable(Of Decimal)
		Get
			Return Me._PorcentajeBiocarburante
		End Get
		Set
			If (Me._PorcentajeBiocarburante.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._PorcentajeBiocarburante = value
				Me.SendPropertyChanged("PorcentajeBiocarburante")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDPartidaEstadistica", DbType:="NVarChar(10)")>  _
	Public Property IDPartidaEstadistica() As String
		Get
			Return Me._IDPartidaEstadistica
		End Get
		Set
			If (String.Equals(Me._IDPartidaEstadistica, value) = false) Then
				Me.SendPropertyChanging
				Me._IDPartidaEstadistica = value
				Me.SendPropertyChanged("IDPartidaEstadistica")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDUdMedida", DbType:="NVarChar(10)")>  _
	Public Property IDUdMedida() As String
		Get
			Return Me._IDUdMedida
		End Get
		Set
			If (String.Equals(Me._IDUdMedida, value) = false) Then
				Me.SendPropertyChanging
				Me._IDUdMedida = value
				Me.SendPropertyChanged("IDUdMedida")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TienePerdidasExcesos", DbType:="Bit NOT NULL")>  _
	Public Property TienePerdidasExcesos() As Boolean
		Get
			Return Me._TienePerdidasExcesos
		End Get
		Set
			If ((Me._TienePerdidasExcesos = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._TienePerdidasExcesos = value
				Me.SendPropertyChanged("TienePerdidasExcesos")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DescAnalisisPerExc", DbType:="NVarChar(250)")>  _
	Public Property DescAnalisisPerExc() As String
		Get
			Return Me._DescAnalisisPerExc
		End Get
		Set
			If (String.Equals(Me._DescAnalisisPerExc, value) = false) Then
				Me.SendPropertyChanging
				Me._DescAnalisisPerExc = value
				Me.SendPropertyChanged("DescAnalisisPerExc")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SeguimientoOrigen", DbType:="NVarChar(300)")>  _
	Public Property SeguimientoOrigen() As String
		Get
			Return Me._SeguimientoOrigen
		End Get
		Set
			If (String.Equals(Me._SeguimientoOrigen, value) = false) Then
				Me.SendPropertyChanging
				Me._SeguimientoOrigen = value
				Me.SendPropertyChanged("SeguimientoOrigen")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDLinea", DbType:="Int")>  _
	Public Property IDLinea() As System.Nullable(Of Integer)
		Get
			Return Me._IDLinea
		End Get
		Set
			If (Me._IDLinea.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IDLinea = value
				Me.SendPropertyChanged("IDLinea")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDCabecera", DbType:="Int")>  _
	Public Property IDCabecera() As System.Nullable(Of Integer)
		Get
			Return Me._IDCabecera
		End Get
		Set
			If (Me._IDCabecera.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IDCabecera = value
				Me.SendPropertyChanged("IDCabecera")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDBaseDatos", DbType:="UniqueIdentifier")>  _
	Public Property IDBaseDatos() As System.Nullable(Of System.Guid)
		Get
			Return Me._IDBaseDatos
		End Get
		Set
			If (Me._IDBaseDatos.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IDBaseDatos = value
				Me.SendPropertyChanged("IDBaseDatos")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TipoOrigen", DbType:="NVarChar(250)")>  _
	Public Property TipoOrigen() As String
		Get
			Return Me._TipoOrigen
		End Get
		Set
			If (String.Equals(Me._TipoOrigen, value) = false) Then
				Me.SendPropertyChanging
				Me._TipoOrigen = value
				Me.SendPropertyChanged("TipoOrigen")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDPaisOrigen", DbType:="NVarChar(10)")>  _
	Public Property IDPaisOrigen() As String
		Get
			Return Me._IDPaisOrigen
		End Get
		Set
			If (String.Equals(Me._IDPaisOrigen, value) = false) Then
				Me.SendPropertyChanging
				Me._IDPaisOrigen = value
				Me.SendPropertyChanged("IDPaisOrigen")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OtraInformacion", DbType:="NVarChar(350)")>  _
	Public Property OtraInformacion() As String
		Get
			Return Me._OtraInformacion
		End Get
		Set
			If (String.Equals(Me._OtraInformacion, value) = false) Then
				Me.SendPropertyChanging
				Me._OtraInformacion = value
				Me.SendPropertyChanged("OtraInformacion")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_QExcesoFalta", DbType:="Decimal(23,8) NOT NULL")>  _
	Public Property QExcesoFalta() As Decimal
		Get
			Return Me._QExcesoFalta
		End Get
		Set
			If ((Me._QExcesoFalta = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._QExcesoFalta = value
				Me.SendPropertyChanged("QExcesoFalta")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_QRechazada", DbType:="Decimal(23,8) NOT NULL")>  _
	Public Property QRechazada() As Decimal
		Get
			Return Me._QRechazada
		End Get
		Set
			If ((Me._QRechazada = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._QRechazada = value
				Me.SendPropertyChanged("QRechazada")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RazonInsatisfaccion", DbType:="Int NOT NULL")>  _
	Public Property RazonInsatisfaccion() As Integer
		Get
			Return Me._RazonInsatisfaccion
		End Get
		Set
			If ((Me._RazonInsatisfaccion = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._RazonInsatisfaccion = value
				Me.SendPropertyChanged("RazonInsatisfaccion")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbDaaLinea_tbDaaLineaOperacion", Storage:="_tbDaaLineaOperacion", ThisKey:="IDDaaLinea", OtherKey:="IDDaaLinea")>  _
	Public Property tbDaaLineaOperacion() As EntitySet(Of tbDaaLineaOperacion)
		Get
			Return Me._tbDaaLineaOperacion
		End Get
		Set
			Me._tbDaaLineaOperacion.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbDaaLinea_tbDaaLineaPaquete", Storage:="_tbDaaLineaPaquete", ThisKey:="IDDaaLinea", OtherKey:="IDDaaLinea")>  _
	Public Property tbDaaLineaPaquete() As EntitySet(Of tbDaaLineaPaquete)
		Get
			Return Me._tbDaaLineaPaquete
		End Get
		Set
			Me._tbDaaLineaPaquete.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbDaaCabecera_tbDaaLinea", Storage:="_tbDaaCabecera", ThisKey:="IDDaa", OtherKey:="IDDaa", IsForeignKey:=true)>  _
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
					previousValue.tbDaaLinea.Remove(Me)
				End If
				Me._tbDaaCabecera.Entity = value
				If (Not (value) Is Nothing) Then
					value.tbDaaLinea.Add(Me)
					Me._IDDaa = value.IDDaa
				Else
					Me._IDDaa = CType(Nothing,Guid)
				End If
				Me.SendPropertyChanged("tbDaaCabecera")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tbDaaLineaOperacion(ByVal entity As tbDaaLineaOperacion)
		Me.SendPropertyChanging
		entity.tbDaaLinea = Me
	End Sub
	
	Private Sub detach_tbDaaLineaOperacion(ByVal entity As tbDaaLineaOperacion)
		Me.SendPropertyChanging
		entity.tbDaaLinea = Nothing
	End Sub
	
	Private Sub attach_tbDaaLineaPaquete(ByVal entity As tbDaaLineaPaquete)
		Me.SendPropertyChanging
		entity.tbDaaLinea = Me
	End Sub
	
	Private Sub detach_tbDaaLineaPaquete(ByVal entity As tbDaaLineaPaquete)
		Me.SendPropertyChanging
		entity.tbDaaLinea = Nothing
	End Sub
End Class
End Namespace
