Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace WindowsApplication1

	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.States")>  _
	Public Class [State]
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _ID_State As Integer
		
		Private _State As String
		
		Private _code_state As String
		
		Private _Cities As EntitySet(Of City)
		
		Private _Employers As EntitySet(Of Employer)
		
		Private _Employe As EntityRef(Of Employe)
		
		Private _Employe1 As EntityRef(Of Employe)
		
		Public Sub New()
			MyBase.New
			Me._Cities = New EntitySet(Of City)(AddressOf Me.attach_Cities, AddressOf Me.detach_Cities)
			Me._Employers = New EntitySet(Of Employer)(AddressOf Me.attach_Employers, AddressOf Me.detach_Employers)
			Me._Employe = New EntityRef(Of Employe)
			Me._Employe1 = New EntityRef(Of Employe)
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_State", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property ID_State() As Integer
			Get
				Return Me._ID_State
			End Get
			Set
				If ((Me._ID_State = value)  _
							= false) Then
					If (Me._Employe.HasLoadedOrAssignedValue OrElse Me._Employe1.HasLoadedOrAssignedValue) Then
						Throw New ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._ID_State = value
					Me.SendPropertyChanged("ID_State")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_State", DbType:="VarChar(50)")>  _
		Public Property State() As String
			Get
				Return Me._State
			End Get
			Set
				If (String.Equals(Me._State, value) = false) Then
					Me.SendPropertyChanging
					Me._State = value
					Me.SendPropertyChanged("State")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_code_state", DbType:="VarChar(3)")>  _
		Public Property code_state() As String
			Get
				Return Me._code_state
			End Get
			Set
				If (String.Equals(Me._code_state, value) = false) Then
					Me.SendPropertyChanging
					Me._code_state = value
					Me.SendPropertyChanged("code_state")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="State_City", Storage:="_Cities", OtherKey:="ID_State_TCity")>  _
		Public Property Cities() As EntitySet(Of City)
			Get
				Return Me._Cities
			End Get
			Set
				Me._Cities.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="State_Employer", Storage:="_Employers", OtherKey:="ID_StateTEmployers")>  _
		Public Property Employers() As EntitySet(Of Employer)
			Get
				Return Me._Employers
			End Get
			Set
				Me._Employers.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Employe_State", Storage:="_Employe", ThisKey:="ID_State", OtherKey:="ID_State", IsForeignKey:=true)>  _
		Public Property Employe() As Employe
			Get
				Return Me._Employe.Entity
			End Get
			Set
				Dim previousValue As Employe = Me._Employe.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._Employe.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If ((previousValue Is Nothing)  _
								= false) Then
						Me._Employe.Entity = Nothing
						previousValue.States.Remove(Me)
					End If
					Me._Employe.Entity = value
					If ((value Is Nothing)  _
								= false) Then
						value.States.Add(Me)
						Me._ID_State = value.ID_State
					Else
						Me._ID_State = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("Employe")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Employe_State1", Storage:="_Employe1", ThisKey:="ID_State", OtherKey:="Citizenship", IsForeignKey:=true)>  _
		Public Property Employe1() As Employe
			Get
				Return Me._Employe1.Entity
			End Get
			Set
				Dim previousValue As Employe = Me._Employe1.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._Employe1.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If ((previousValue Is Nothing)  _
								= false) Then
						Me._Employe1.Entity = Nothing
						previousValue.States1.Remove(Me)
					End If
					Me._Employe1.Entity = value
					If ((value Is Nothing)  _
								= false) Then
						value.States1.Add(Me)
						Me._ID_State = value.Citizenship
					Else
						Me._ID_State = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("Employe1")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Overridable Sub SendPropertyChanging() 
			If ((Me.PropertyChangingEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String]) 
			If ((Me.PropertyChangedEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		
		Private Sub attach_Cities(ByVal entity As City) 
			Me.SendPropertyChanging
			entity.State = Me
		End Sub
		
		Private Sub detach_Cities(ByVal entity As City) 
			Me.SendPropertyChanging
			entity.State = Nothing
		End Sub
		
		Private Sub attach_Employers(ByVal entity As Employer) 
			Me.SendPropertyChanging
			entity.State = Me
		End Sub
		
		Private Sub detach_Employers(ByVal entity As Employer) 
			Me.SendPropertyChanging
			entity.State = Nothing
		End Sub
	End Class

	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ZippCodes")>  _
	Public Class ZippCode
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _ID_ZippCode As Integer
		
		Private _ZippCode As System.Nullable(Of Integer)
		
		Private _Cities As EntitySet(Of City)
		
		Public Sub New()
			MyBase.New
			Me._Cities = New EntitySet(Of City)(AddressOf Me.attach_Cities, AddressOf Me.detach_Cities)
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_ZippCode", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property ID_ZippCode() As Integer
			Get
				Return Me._ID_ZippCode
			End Get
			Set
				If ((Me._ID_ZippCode = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._ID_ZippCode = value
					Me.SendPropertyChanged("ID_ZippCode")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZippCode", DbType:="Int")>  _
		Public Property ZippCode() As System.Nullable(Of Integer)
			Get
				Return Me._ZippCode
			End Get
			Set
				If (Me._ZippCode.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._ZippCode = value
					Me.SendPropertyChanged("ZippCode")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ZippCode_City", Storage:="_Cities", OtherKey:="ID_ZippCode_TCity")>  _
		Public Property Cities() As EntitySet(Of City)
			Get
				Return Me._Cities
			End Get
			Set
				Me._Cities.Assign(value)
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Overridable Sub SendPropertyChanging() 
			If ((Me.PropertyChangingEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String]) 
			If ((Me.PropertyChangedEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		
		Private Sub attach_Cities(ByVal entity As City) 
			Me.SendPropertyChanging
			entity.ZippCode = Me
		End Sub
		
		Private Sub detach_Cities(ByVal entity As City) 
			Me.SendPropertyChanging
			entity.ZippCode = Nothing
		End Sub
	End Class

End Namespace
