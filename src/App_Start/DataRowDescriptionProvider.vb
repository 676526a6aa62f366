Imports System.ComponentModel

''' <summary>
''' Mono binds a typed DataTable by enumerating its rows, where .NET binds its DataView, and reads
''' each field through TypeDescriptor. This describes a DataRow by its table's columns, computed ones
''' included, as a DataRowView is described, so list controls bind the tables by column name.
''' </summary>
Public Class DataRowDescriptionProvider
    Inherits TypeDescriptionProvider

    Public Sub New()
        MyBase.New(TypeDescriptor.GetProvider(GetType(DataRow)))
    End Sub

    Public Overrides Function GetTypeDescriptor(objectType As Type, instance As Object) As ICustomTypeDescriptor
        Dim row = TryCast(instance, DataRow)
        If row Is Nothing Then Return MyBase.GetTypeDescriptor(objectType, instance)
        Return New RowDescriptor(MyBase.GetTypeDescriptor(objectType, instance), row.Table)
    End Function

    Private Class RowDescriptor
        Inherits CustomTypeDescriptor
        Private ReadOnly table As DataTable

        Public Sub New(parent As ICustomTypeDescriptor, table As DataTable)
            MyBase.New(parent)
            Me.table = table
        End Sub

        Public Overrides Function GetProperties() As PropertyDescriptorCollection
            Return New PropertyDescriptorCollection((From c As DataColumn In table.Columns Select CType(New ColumnDescriptor(c), PropertyDescriptor)).ToArray())
        End Function

        Public Overrides Function GetProperties(attributes() As Attribute) As PropertyDescriptorCollection
            Return GetProperties()
        End Function
    End Class

    Private Class ColumnDescriptor
        Inherits PropertyDescriptor
        Private ReadOnly column As DataColumn

        Public Sub New(column As DataColumn)
            MyBase.New(column.ColumnName, Nothing)
            Me.column = column
        End Sub

        Public Overrides ReadOnly Property ComponentType As Type
            Get
                Return GetType(DataRow)
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly As Boolean
            Get
                Return True
            End Get
        End Property

        Public Overrides ReadOnly Property PropertyType As Type
            Get
                Return column.DataType
            End Get
        End Property

        Public Overrides Function GetValue(component As Object) As Object
            Return DirectCast(component, DataRow)(column)
        End Function

        Public Overrides Function CanResetValue(component As Object) As Boolean
            Return False
        End Function

        Public Overrides Sub ResetValue(component As Object)
        End Sub

        Public Overrides Sub SetValue(component As Object, value As Object)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Function ShouldSerializeValue(component As Object) As Boolean
            Return False
        End Function
    End Class
End Class
