Option Strict On
Option Explicit On


Namespace WindowsApplication1
<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.OSSZ")>  _
Public Class OSSZ
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private _ID_OSSZ As Integer
	
	Private _Name As String
	
	Private _PKNPs As System.Data.Linq.EntitySet(Of PKNP)
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Public Sub New()
		MyBase.New
		Me._PKNPs = New System.Data.Linq.EntitySet(Of PKNP)(AddressOf Me.attach_PKNPs, AddressOf Me.detach_PKNPs)
	End Sub
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_OSSZ", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ID_OSSZ() As Integer
		Get
			Return Me._ID_OSSZ
		End Get
		Set
			If ((Me._ID_OSSZ = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID_OSSZ = value
				Me.SendPropertyChanged("ID_OSSZ")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Name", DbType:="VarChar(200) NOT NULL", CanBeNull:=false)>  _
	Public Property Name() As String
		Get
			Return Me._Name
		End Get
		Set
			If (String.Equals(Me._Name, value) = false) Then
				Me.SendPropertyChanging
				Me._Name = value
				Me.SendPropertyChanged("Name")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.AssociationAttribute(Name:="OSSZ_PKNP", Storage:="_PKNPs", OtherKey:="ID_OSSZTPKNP")>  _
	Public Property PKNPs() As System.Data.Linq.EntitySet(Of PKNP)
		Get
			Return Me._PKNPs
		End Get
		Set
			Me._PKNPs.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler   Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging 
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler   Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged 
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_PKNPs(ByVal entity As PKNP)
		Me.SendPropertyChanging
		entity.OSSZ = Me
	End Sub
	
	Private Sub detach_PKNPs(ByVal entity As PKNP)
		Me.SendPropertyChanging
		entity.OSSZ = Nothing
	End Sub
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PKNP")>  _
Public Class PKNP
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private _ID_PKNP As Integer
	
	Private _ID_PKNPTypeTPKNP As Integer
	
	Private _AddendaCount As Integer
	
	Private _Date As String
	
	Private _ID_EmployerTPKNP As Integer
	
	Private _ID_EmployeTPKNP As Integer
	
	Private _ID_InsurenceCompanyTPKNP As System.Nullable(Of Integer)
	
	Private _ID_OSSZTPKNP As Integer
	
	Private _Employer As System.Data.Linq.EntityRef(Of Employer)
	
	Private _InsuranceCompany As System.Data.Linq.EntityRef(Of InsuranceCompany)
	
	Private _OSSZ As System.Data.Linq.EntityRef(Of OSSZ)
	
	Private _PKNPType As System.Data.Linq.EntityRef(Of PKNPType)
	
	Private _Employe As System.Data.Linq.EntityRef(Of Employe)
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Public Sub New()
		MyBase.New
		Me._Employer = New System.Data.Linq.EntityRef(Of Employer)()
		Me._InsuranceCompany = New System.Data.Linq.EntityRef(Of InsuranceCompany)()
		Me._OSSZ = New System.Data.Linq.EntityRef(Of OSSZ)()
		Me._PKNPType = New System.Data.Linq.EntityRef(Of PKNPType)()
		Me._Employe = New System.Data.Linq.EntityRef(Of Employe)()
	End Sub
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_PKNP", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ID_PKNP() As Integer
		Get
			Return Me._ID_PKNP
		End Get
		Set
			If ((Me._ID_PKNP = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID_PKNP = value
				Me.SendPropertyChanged("ID_PKNP")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_PKNPTypeTPKNP", DbType:="Int NOT NULL")>  _
	Public Property ID_PKNPTypeTPKNP() As Integer
		Get
			Return Me._ID_PKNPTypeTPKNP
		End Get
		Set
			If ((Me._ID_PKNPTypeTPKNP = value)  _
						= false) Then
				If Me._PKNPType.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ID_PKNPTypeTPKNP = value
				Me.SendPropertyChanged("ID_PKNPTypeTPKNP")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AddendaCount", DbType:="Int NOT NULL")>  _
	Public Property AddendaCount() As Integer
		Get
			Return Me._AddendaCount
		End Get
		Set
			If ((Me._AddendaCount = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._AddendaCount = value
				Me.SendPropertyChanged("AddendaCount")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="Date", Storage:="_Date", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
	Public Property [Date]() As String
		Get
			Return Me._Date
		End Get
		Set
			If (String.Equals(Me._Date, value) = false) Then
				Me.SendPropertyChanging
				Me._Date = value
				Me.SendPropertyChanged("Date")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_EmployerTPKNP", DbType:="Int NOT NULL")>  _
	Public Property ID_EmployerTPKNP() As Integer
		Get
			Return Me._ID_EmployerTPKNP
		End Get
		Set
			If ((Me._ID_EmployerTPKNP = value)  _
						= false) Then
				If Me._Employer.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ID_EmployerTPKNP = value
				Me.SendPropertyChanged("ID_EmployerTPKNP")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_EmployeTPKNP", DbType:="Int NOT NULL")>  _
	Public Property ID_EmployeTPKNP() As Integer
		Get
			Return Me._ID_EmployeTPKNP
		End Get
		Set
			If ((Me._ID_EmployeTPKNP = value)  _
						= false) Then
				If Me._Employe.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ID_EmployeTPKNP = value
				Me.SendPropertyChanged("ID_EmployeTPKNP")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_InsurenceCompanyTPKNP", DbType:="Int")>  _
	Public Property ID_InsurenceCompanyTPKNP() As System.Nullable(Of Integer)
		Get
			Return Me._ID_InsurenceCompanyTPKNP
		End Get
		Set
			If (Me._ID_InsurenceCompanyTPKNP.Equals(value) = false) Then
				If Me._InsuranceCompany.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ID_InsurenceCompanyTPKNP = value
				Me.SendPropertyChanged("ID_InsurenceCompanyTPKNP")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_OSSZTPKNP", DbType:="Int NOT NULL")>  _
	Public Property ID_OSSZTPKNP() As Integer
		Get
			Return Me._ID_OSSZTPKNP
		End Get
		Set
			If ((Me._ID_OSSZTPKNP = value)  _
						= false) Then
				If Me._OSSZ.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ID_OSSZTPKNP = value
				Me.SendPropertyChanged("ID_OSSZTPKNP")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.AssociationAttribute(Name:="Employer_PKNP", Storage:="_Employer", ThisKey:="ID_EmployerTPKNP", OtherKey:="ID_Employer", IsForeignKey:=true)>  _
	Public Property Employer() As Employer
		Get
			Return Me._Employer.Entity
		End Get
		Set
			Dim previousValue As Employer = Me._Employer.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._Employer.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._Employer.Entity = Nothing
					previousValue.PKNPs.Remove(Me)
				End If
				Me._Employer.Entity = value
				If (Not (value) Is Nothing) Then
					value.PKNPs.Add(Me)
					Me._ID_EmployerTPKNP = value.ID_Employer
				Else
					Me._ID_EmployerTPKNP = Nothing
				End If
				Me.SendPropertyChanged("Employer")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.AssociationAttribute(Name:="InsuranceCompany_PKNP", Storage:="_InsuranceCompany", ThisKey:="ID_InsurenceCompanyTPKNP", IsForeignKey:=true)>  _
	Public Property InsuranceCompany() As InsuranceCompany
		Get
			Return Me._InsuranceCompany.Entity
		End Get
		Set
			Dim previousValue As InsuranceCompany = Me._InsuranceCompany.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._InsuranceCompany.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._InsuranceCompany.Entity = Nothing
					previousValue.PKNPs.Remove(Me)
				End If
				Me._InsuranceCompany.Entity = value
				If (Not (value) Is Nothing) Then
					value.PKNPs.Add(Me)
					Me._ID_InsurenceCompanyTPKNP = value.ID_InsuranceCompany
				Else
					Me._ID_InsurenceCompanyTPKNP = Nothing
				End If
				Me.SendPropertyChanged("InsuranceCompany")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.AssociationAttribute(Name:="OSSZ_PKNP", Storage:="_OSSZ", ThisKey:="ID_OSSZTPKNP", IsForeignKey:=true)>  _
	Public Property OSSZ() As OSSZ
		Get
			Return Me._OSSZ.Entity
		End Get
		Set
			Dim previousValue As OSSZ = Me._OSSZ.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._OSSZ.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._OSSZ.Entity = Nothing
					previousValue.PKNPs.Remove(Me)
				End If
				Me._OSSZ.Entity = value
				If (Not (value) Is Nothing) Then
					value.PKNPs.Add(Me)
					Me._ID_OSSZTPKNP = value.ID_OSSZ
				Else
					Me._ID_OSSZTPKNP = Nothing
				End If
				Me.SendPropertyChanged("OSSZ")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.AssociationAttribute(Name:="PKNPType_PKNP", Storage:="_PKNPType", ThisKey:="ID_PKNPTypeTPKNP", IsForeignKey:=true)>  _
	Public Property PKNPType() As PKNPType
		Get
			Return Me._PKNPType.Entity
		End Get
		Set
			Dim previousValue As PKNPType = Me._PKNPType.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._PKNPType.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._PKNPType.Entity = Nothing
					previousValue.PKNPs.Remove(Me)
				End If
				Me._PKNPType.Entity = value
				If (Not (value) Is Nothing) Then
					value.PKNPs.Add(Me)
					Me._ID_PKNPTypeTPKNP = value.ID_PKNPType
				Else
					Me._ID_PKNPTypeTPKNP = Nothing
				End If
				Me.SendPropertyChanged("PKNPType")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.AssociationAttribute(Name:="Employe_PKNP", Storage:="_Employe", ThisKey:="ID_EmployeTPKNP", OtherKey:="ID_Employe", IsForeignKey:=true)>  _
	Public Property Employe() As Employe
		Get
			Return Me._Employe.Entity
		End Get
		Set
			Dim previousValue As Employe = Me._Employe.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._Employe.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._Employe.Entity = Nothing
					previousValue.PKNPs.Remove(Me)
				End If
				Me._Employe.Entity = value
				If (Not (value) Is Nothing) Then
					value.PKNPs.Add(Me)
					Me._ID_EmployeTPKNP = value.ID_Employe
				Else
					Me._ID_EmployeTPKNP = Nothing
				End If
				Me.SendPropertyChanged("Employe")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler   Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging 
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler   Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged 
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PKNPType")>  _
Public Class PKNPType
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private _ID_PKNPType As Integer
	
	Private _PKNPType As String
	
	Private _PKNPs As System.Data.Linq.EntitySet(Of PKNP)
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Public Sub New()
		MyBase.New
		Me._PKNPs = New System.Data.Linq.EntitySet(Of PKNP)(AddressOf Me.attach_PKNPs, AddressOf Me.detach_PKNPs)
	End Sub
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_PKNPType", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ID_PKNPType() As Integer
		Get
			Return Me._ID_PKNPType
		End Get
		Set
			If ((Me._ID_PKNPType = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID_PKNPType = value
				Me.SendPropertyChanged("ID_PKNPType")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PKNPType", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
	Public Property PKNPType() As String
		Get
			Return Me._PKNPType
		End Get
		Set
			If (String.Equals(Me._PKNPType, value) = false) Then
				Me.SendPropertyChanging
				Me._PKNPType = value
				Me.SendPropertyChanged("PKNPType")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.AssociationAttribute(Name:="PKNPType_PKNP", Storage:="_PKNPs", OtherKey:="ID_PKNPTypeTPKNP")>  _
	Public Property PKNPs() As System.Data.Linq.EntitySet(Of PKNP)
		Get
			Return Me._PKNPs
		End Get
		Set
			Me._PKNPs.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler   Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging 
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler   Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged 
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_PKNPs(ByVal entity As PKNP)
		Me.SendPropertyChanging
		entity.PKNPType = Me
	End Sub
	
	Private Sub detach_PKNPs(ByVal entity As PKNP)
		Me.SendPropertyChanging
		entity.PKNPType = Nothing
	End Sub
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Sex")>  _
Public Class Sex
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private _ID_Sex As Char
	
	Private _Sex As String
	
	Private _Employes As System.Data.Linq.EntitySet(Of Employe)
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Public Sub New()
		MyBase.New
		Me._Employes = New System.Data.Linq.EntitySet(Of Employe)(AddressOf Me.attach_Employes, AddressOf Me.detach_Employes)
	End Sub
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Sex", DbType:="VarChar(1) NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ID_Sex() As Char
		Get
			Return Me._ID_Sex
		End Get
		Set
			If ((Me._ID_Sex = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID_Sex = value
				Me.SendPropertyChanged("ID_Sex")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sex", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property Sex() As String
		Get
			Return Me._Sex
		End Get
		Set
			If (String.Equals(Me._Sex, value) = false) Then
				Me.SendPropertyChanging
				Me._Sex = value
				Me.SendPropertyChanged("Sex")
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.AssociationAttribute(Name:="Sex_Employe", Storage:="_Employes", OtherKey:="ID_SexTEmployes")>  _
	Public Property Employes() As System.Data.Linq.EntitySet(Of Employe)
		Get
			Return Me._Employes
		End Get
		Set
			Me._Employes.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler   Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging 
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler   Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged 
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_Employes(ByVal entity As Employe)
		Me.SendPropertyChanging
		entity.Sex = Me
	End Sub
	
	Private Sub detach_Employes(ByVal entity As Employe)
		Me.SendPropertyChanging
		entity.Sex = Nothing
	End Sub
End Class

End Namespace
