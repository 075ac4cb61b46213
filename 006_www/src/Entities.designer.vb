Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.GARREBEX_Contents")>  _
Partial Public Class GARREBEX_Content
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ContentID As Long
	
	Private _ContentCategoryID As System.Nullable(Of Long)
	
	Private _Title As String
	
	Private _Detail As String
	
	Private _CreationDate As System.Nullable(Of Date)
	
	Private _PublishDate As System.Nullable(Of Date)
	
	Private _ArchiveDate As System.Nullable(Of Date)
	
	Private _CustomOrder As System.Nullable(Of Short)
	
	Private _VisitCounter As System.Nullable(Of Long)
	
	Private _UserID As System.Nullable(Of Long)
	
	Private _Archived As System.Nullable(Of Boolean)
	
	Private _Status As System.Nullable(Of Boolean)
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ContentID", AutoSync:=AutoSync.OnInsert, DbType:="BigInt NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ContentID() As Long
        Get
            Return Me._ContentID
        End Get
        Set
            If ((Me._ContentID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ContentID = value
                Me.SendPropertyChanged("ContentID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ContentCategoryID", DbType:="BigInt")>  _
    Public Property ContentCategoryID() As System.Nullable(Of Long)
        Get
            Return Me._ContentCategoryID
        End Get
        Set
            If (Me._ContentCategoryID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ContentCategoryID = value
                Me.SendPropertyChanged("ContentCategoryID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Title", DbType:="NVarChar(500)")>  _
    Public Property Title() As String
        Get
            Return Me._Title
        End Get
        Set
            If (String.Equals(Me._Title, value) = false) Then
                Me.SendPropertyChanging
                Me._Title = value
                Me.SendPropertyChanged("Title")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Detail", DbType:="NVarChar(MAX)")>  _
    Public Property Detail() As String
        Get
            Return Me._Detail
        End Get
        Set
            If (String.Equals(Me._Detail, value) = false) Then
                Me.SendPropertyChanging
                Me._Detail = value
                Me.SendPropertyChanged("Detail")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CreationDate", DbType:="DateTime")>  _
    Public Property CreationDate() As System.Nullable(Of Date)
        Get
            Return Me._CreationDate
        End Get
        Set
            If (Me._CreationDate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CreationDate = value
                Me.SendPropertyChanged("CreationDate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PublishDate", DbType:="DateTime")>  _
    Public Property PublishDate() As System.Nullable(Of Date)
        Get
            Return Me._PublishDate
        End Get
        Set
            If (Me._PublishDate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PublishDate = value
                Me.SendPropertyChanged("PublishDate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ArchiveDate", DbType:="DateTime")>  _
    Public Property ArchiveDate() As System.Nullable(Of Date)
        Get
            Return Me._ArchiveDate
        End Get
        Set
            If (Me._ArchiveDate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ArchiveDate = value
                Me.SendPropertyChanged("ArchiveDate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CustomOrder", DbType:="SmallInt")>  _
    Public Property CustomOrder() As System.Nullable(Of Short)
        Get
            Return Me._CustomOrder
        End Get
        Set
            If (Me._CustomOrder.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CustomOrder = value
                Me.SendPropertyChanged("CustomOrder")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VisitCounter", DbType:="BigInt")>  _
    Public Property VisitCounter() As System.Nullable(Of Long)
        Get
            Return Me._VisitCounter
        End Get
        Set
            If (Me._VisitCounter.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._VisitCounter = value
                Me.SendPropertyChanged("VisitCounter")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UserID", DbType:="BigInt")>  _
    Public Property UserID() As System.Nullable(Of Long)
        Get
            Return Me._UserID
        End Get
        Set
            If (Me._UserID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._UserID = value
                Me.SendPropertyChanged("UserID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Archived", DbType:="Bit")>  _
    Public Property Archived() As System.Nullable(Of Boolean)
        Get
            Return Me._Archived
        End Get
        Set
            If (Me._Archived.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Archived = value
                Me.SendPropertyChanged("Archived")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Status", DbType:="Bit")>  _
    Public Property Status() As System.Nullable(Of Boolean)
        Get
            Return Me._Status
        End Get
        Set
            If (Me._Status.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Status = value
                Me.SendPropertyChanged("Status")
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
    
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.GARREBEX_Weblog")>  _
Partial Public Class GARREBEX_Weblog
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _WID As Long
	
	Private _RegisterDate As System.Nullable(Of Date)
	
	Private _Title As String
	
	Private _Text As String
	
	Private _Status As System.Nullable(Of Boolean)
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WID", AutoSync:=AutoSync.OnInsert, DbType:="BigInt NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property WID() As Long
        Get
            Return Me._WID
        End Get
        Set
            If ((Me._WID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._WID = value
                Me.SendPropertyChanged("WID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RegisterDate", DbType:="DateTime")>  _
    Public Property RegisterDate() As System.Nullable(Of Date)
        Get
            Return Me._RegisterDate
        End Get
        Set
            If (Me._RegisterDate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._RegisterDate = value
                Me.SendPropertyChanged("RegisterDate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Title", DbType:="NVarChar(MAX)")>  _
    Public Property Title() As String
        Get
            Return Me._Title
        End Get
        Set
            If (String.Equals(Me._Title, value) = false) Then
                Me.SendPropertyChanging
                Me._Title = value
                Me.SendPropertyChanged("Title")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Text", DbType:="NVarChar(MAX)")>  _
    Public Property Text() As String
        Get
            Return Me._Text
        End Get
        Set
            If (String.Equals(Me._Text, value) = false) Then
                Me.SendPropertyChanging
                Me._Text = value
                Me.SendPropertyChanged("Text")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Status", DbType:="Bit")>  _
    Public Property Status() As System.Nullable(Of Boolean)
        Get
            Return Me._Status
        End Get
        Set
            If (Me._Status.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Status = value
                Me.SendPropertyChanged("Status")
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
    
End Class
