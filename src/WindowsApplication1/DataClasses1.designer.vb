Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace WindowsApplication1
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="EP_GOV")>  _
Partial Public Class DataClasses1DataContext
	Inherits System.Data.Linq.DataContext
	
	Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource
	
  #Region "Extensibility Method Definitions"
  Partial Private Sub OnCreated()
  End Sub
  #End Region
	
	Public Sub New()
		MyBase.New(My.MySettings.Default.EP_GOVConnectionString3, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public ReadOnly Property ActivityTypes() As System.Data.Linq.Table(Of ActivityType)
		Get
			Return Me.GetTable(Of ActivityType)
		End Get
	End Property
	
	Public ReadOnly Property Cities() As System.Data.Linq.Table(Of City)
		Get
			Return Me.GetTable(Of City)
		End Get
	End Property
	
	Public ReadOnly Property Employers() As System.Data.Linq.Table(Of Employer)
		Get
			Return Me.GetTable(Of Employer)
		End Get
	End Property
	
	Public ReadOnly Property IncomeTypes() As System.Data.Linq.Table(Of IncomeType)
		Get
			Return Me.GetTable(Of IncomeType)
		End Get
	End Property
	
	Public ReadOnly Property InsuranceCompanies() As System.Data.Linq.Table(Of InsuranceCompany)
		Get
			Return Me.GetTable(Of InsuranceCompany)
		End Get
	End Property
	
	Public ReadOnly Property MaritalStatusses() As System.Data.Linq.Table(Of MaritalStatuss)
		Get
			Return Me.GetTable(Of MaritalStatuss)
		End Get
	End Property
	
	Public ReadOnly Property OSSZs() As System.Data.Linq.Table(Of OSSZ)
		Get
			Return Me.GetTable(Of OSSZ)
		End Get
	End Property
	
	Public ReadOnly Property PKNPs() As System.Data.Linq.Table(Of PKNP)
		Get
			Return Me.GetTable(Of PKNP)
		End Get
	End Property
	
	Public ReadOnly Property PKNPTypes() As System.Data.Linq.Table(Of PKNPType)
		Get
			Return Me.GetTable(Of PKNPType)
		End Get
	End Property
	
	Public ReadOnly Property Sexes() As System.Data.Linq.Table(Of Sex)
		Get
			Return Me.GetTable(Of Sex)
		End Get
	End Property
	
	Public ReadOnly Property States() As System.Data.Linq.Table(Of State)
		Get
			Return Me.GetTable(Of State)
		End Get
	End Property
	
	Public ReadOnly Property ZippCodes() As System.Data.Linq.Table(Of ZippCode)
		Get
			Return Me.GetTable(Of ZippCode)
		End Get
	End Property
	
	Public ReadOnly Property Employes() As System.Data.Linq.Table(Of Employe)
		Get
			Return Me.GetTable(Of Employe)
		End Get
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ActivityType")>  _
Partial Public Class ActivityType
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID_ActivityType As String
	
	Private _ActivityType As String
	
	Private _Employers As EntitySet(Of Employer)
	
  #Region "Extensibility Method Definitions"
  Partial Private Sub OnLoaded()
  End Sub
  Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
  End Sub
  Partial Private Sub OnCreated()
  End Sub
  #End Region
	
	Public Sub New()
		MyBase.New
		Me._Employers = New EntitySet(Of Employer)(AddressOf Me.attach_Employers, AddressOf Me.detach_Employers)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_ActivityType", DbType:="VarChar(2) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property ID_ActivityType() As String
		Get
			Return Me._ID_ActivityType
		End Get
		Set
			If (String.Equals(Me._ID_ActivityType, value) = false) Then
				Me.SendPropertyChanging
				Me._ID_ActivityType = value
				Me.SendPropertyChanged("ID_ActivityType")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ActivityType", DbType:="VarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property ActivityType() As String
		Get
			Return Me._ActivityType
		End Get
		Set
			If (String.Equals(Me._ActivityType, value) = false) Then
				Me.SendPropertyChanging
				Me._ActivityType = value
				Me.SendPropertyChanged("ActivityType")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ActivityType_Employer", Storage:="_Employers", OtherKey:="ID_ActivityTypeTEmployers")>  _
	Public Property Employers() As EntitySet(Of Employer)
		Get
			Return Me._Employers
		End Get
		Set
			Me._Employers.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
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
	
	Private Sub attach_Employers(ByVal entity As Employer)
		Me.SendPropertyChanging
		entity.ActivityType = Me
	End Sub
	
	Private Sub detach_Employers(ByVal entity As Employer)
		Me.SendPropertyChanging
		entity.ActivityType = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Cities")>  _
Partial Public Class City
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _UID As Integer
	
	Private _ID_ZippCode_TCity As System.Nullable(Of Integer)
	
	Private _City As String
	
	Private _ID_State_TCity As System.Nullable(Of Integer)
	
	Private _Employers As EntitySet(Of Employer)
	
	Private _InsuranceCompanies As EntitySet(Of InsuranceCompany)
	
	Private _Employes As EntitySet(Of Employe)
	
	Private _Employes1 As EntitySet(Of Employe)
	
	Private _Employes2 As EntitySet(Of Employe)
	
	Private _State As EntityRef(Of State)
	
	Private _ZippCode As EntityRef(Of ZippCode)
	
  #Region "Extensibility Method Definitions"
  Partial Private Sub OnLoaded()
  End Sub
  Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
  End Sub
  Partial Private Sub OnCreated()
  End Sub
  #End Region
	
	Public Sub New()
		MyBase.New
		Me._Employers = New EntitySet(Of Employer)(AddressOf Me.attach_Employers, AddressOf Me.detach_Employers)
		Me._InsuranceCompanies = New EntitySet(Of InsuranceCompany)(AddressOf Me.attach_InsuranceCompanies, AddressOf Me.detach_InsuranceCompanies)
		Me._Employes = New EntitySet(Of Employe)(AddressOf Me.attach_Employes, AddressOf Me.detach_Employes)
		Me._Employes1 = New EntitySet(Of Employe)(AddressOf Me.attach_Employes1, AddressOf Me.detach_Employes1)
		Me._Employes2 = New EntitySet(Of Employe)(AddressOf Me.attach_Employes2, AddressOf Me.detach_Employes2)
		Me._State = New EntityRef(Of State)
		Me._ZippCode = New EntityRef(Of ZippCode)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property UID() As Integer
		Get
			Return Me._UID
		End Get
		Set
			If ((Me._UID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._UID = value
				Me.SendPropertyChanged("UID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_ZippCode_TCity", DbType:="Int")>  _
	Public Property ID_ZippCode_TCity() As System.Nullable(Of Integer)
		Get
			Return Me._ID_ZippCode_TCity
		End Get
		Set
			If ((Me._ID_ZippCode_TCity.Equals(value) = false)  _
						AndAlso (Me._ZippCode.HasLoadedOrAssignedValue = true)) Then
				Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
			End If
			If ((Me._ID_ZippCode_TCity.Equals(value) = false)  _
						AndAlso (Me._ZippCode.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				Me._ID_ZippCode_TCity = value
				Me.SendPropertyChanged("ID_ZippCode_TCity")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_City", DbType:="VarChar(50)")>  _
	Public Property City() As String
		Get
			Return Me._City
		End Get
		Set
			If (String.Equals(Me._City, value) = false) Then
				Me.SendPropertyChanging
				Me._City = value
				Me.SendPropertyChanged("City")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_State_TCity", DbType:="Int")>  _
	Public Property ID_State_TCity() As System.Nullable(Of Integer)
		Get
			Return Me._ID_State_TCity
		End Get
		Set
			If ((Me._ID_State_TCity.Equals(value) = false)  _
						AndAlso (Me._State.HasLoadedOrAssignedValue = true)) Then
				Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
			End If
			If ((Me._ID_State_TCity.Equals(value) = false)  _
						AndAlso (Me._State.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				Me._ID_State_TCity = value
				Me.SendPropertyChanged("ID_State_TCity")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="City_Employer", Storage:="_Employers", OtherKey:="UID_CityTEmployers")>  _
	Public Property Employers() As EntitySet(Of Employer)
		Get
			Return Me._Employers
		End Get
		Set
			Me._Employers.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="City_InsuranceCompany", Storage:="_InsuranceCompanies", OtherKey:="UID_CityTInsurenceCompany")>  _
	Public Property InsuranceCompanies() As EntitySet(Of InsuranceCompany)
		Get
			Return Me._InsuranceCompanies
		End Get
		Set
			Me._InsuranceCompanies.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="City_Employe", Storage:="_Employes", OtherKey:="UID_CityTEmployes")>  _
	Public Property Employes() As EntitySet(Of Employe)
		Get
			Return Me._Employes
		End Get
		Set
			Me._Employes.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="City_Employe1", Storage:="_Employes1", OtherKey:="UID_CityBirthPlaceTEmployes")>  _
	Public Property Employes1() As EntitySet(Of Employe)
		Get
			Return Me._Employes1
		End Get
		Set
			Me._Employes1.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="City_Employe2", Storage:="_Employes2", OtherKey:="UID_City2TEmployes")>  _
	Public Property Employes2() As EntitySet(Of Employe)
		Get
			Return Me._Employes2
		End Get
		Set
			Me._Employes2.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="State_City", Storage:="_State", ThisKey:="ID_State_TCity", IsForeignKey:=true)>  _
	Public Property State() As State
		Get
			Return Me._State.Entity
		End Get
		Set
			Dim previousValue As State = Me._State.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._State.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._State.Entity = Nothing
					previousValue.Cities.Remove(Me)
				End If
				Me._State.Entity = value
				If (Not (value) Is Nothing) Then
					value.Cities.Add(Me)
					Me._ID_State_TCity = value.ID_State
				Else
					Me._ID_State_TCity = CType(Nothing,System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("State")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ZippCode_City", Storage:="_ZippCode", ThisKey:="ID_ZippCode_TCity", IsForeignKey:=true)>  _
	Public Property ZippCode() As ZippCode
		Get
			Return Me._ZippCode.Entity
		End Get
		Set
			Dim previousValue As ZippCode = Me._ZippCode.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._ZippCode.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._ZippCode.Entity = Nothing
					previousValue.Cities.Remove(Me)
				End If
				Me._ZippCode.Entity = value
				If (Not (value) Is Nothing) Then
					value.Cities.Add(Me)
					Me._ID_ZippCode_TCity = value.ID_ZippCode
				Else
					Me._ID_ZippCode_TCity = CType(Nothing,System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("ZippCode")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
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
	
	Private Sub attach_Employers(ByVal entity As Employer)
		Me.SendPropertyChanging
		entity.City = Me
	End Sub
	
	Private Sub detach_Employers(ByVal entity As Employer)
		Me.SendPropertyChanging
		entity.City = Nothing
	End Sub
	
	Private Sub attach_InsuranceCompanies(ByVal entity As InsuranceCompany)
		Me.SendPropertyChanging
		entity.City = Me
	End Sub
	
	Private Sub detach_InsuranceCompanies(ByVal entity As InsuranceCompany)
		Me.SendPropertyChanging
		entity.City = Nothing
	End Sub
	
	Private Sub attach_Employes(ByVal entity As Employe)
		Me.SendPropertyChanging
		entity.City = Me
	End Sub
	
	Private Sub detach_Employes(ByVal entity As Employe)
		Me.SendPropertyChanging
		entity.City = Nothing
	End Sub
	
	Private Sub attach_Employes1(ByVal entity As Employe)
		Me.SendPropertyChanging
		entity.City1 = Me
	End Sub
	
	Private Sub detach_Employes1(ByVal entity As Employe)
		Me.SendPropertyChanging
		entity.City1 = Nothing
	End Sub
	
	Private Sub attach_Employes2(ByVal entity As Employe)
		Me.SendPropertyChanging
		entity.City2 = Me
	End Sub
	
	Private Sub detach_Employes2(ByVal entity As Employe)
		Me.SendPropertyChanging
		entity.City2 = Nothing
	End Sub
End Class
End Namespace
