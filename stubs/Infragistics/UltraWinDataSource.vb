' Stand-in for the Infragistics WinForms controls: the data source component (UltraWinDataSource). Its band holds
' a DataTable named by the band's Key with a column per UltraDataColumn; bound to a list control it shows that table.

Namespace Infragistics.Win.UltraWinDataSource

    Public Class UltraDataSource
        Inherits Component
        Implements ISupportInitialize, IListSource

        Private ReadOnly _band As New UltraDataBand()

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Band() As UltraDataBand
            Get
                Return _band
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private ReadOnly Property ContainsListCollection() As Boolean Implements IListSource.ContainsListCollection
            Get
                Return False
            End Get
        End Property

        Private Function GetList() As IList Implements IListSource.GetList
            ' Binding returns the list of the band's DataTable, so a bound control shows only what
            ' is in that table. This stub offers no Rows collection of its own, unlike the
            ' Infragistics data source, which holds its rows there.
            Return DirectCast(_band.Table, IListSource).GetList()
        End Function
    End Class

    Public Class UltraDataBand
        Private ReadOnly _table As New DataTable()
        Private ReadOnly _columns As UltraDataColumnsCollection

        Public Sub New()
            _columns = New UltraDataColumnsCollection(_table)
        End Sub

        Public Property Key() As String
            Get
                Return _table.TableName
            End Get
            Set(ByVal value As String)
                _table.TableName = value
            End Set
        End Property

        Public ReadOnly Property Columns() As UltraDataColumnsCollection
            Get
                Return _columns
            End Get
        End Property

        Friend ReadOnly Property Table() As DataTable
            Get
                Return _table
            End Get
        End Property
    End Class

    Public Class UltraDataColumnsCollection
        Private ReadOnly _table As DataTable

        Friend Sub New(ByVal table As DataTable)
            _table = table
        End Sub

        ' Adds a table column for each UltraDataColumn.
        Public Sub AddRange(ByVal columns As Object())
            For Each c As UltraDataColumn In columns
                _table.Columns.Add(c.Key)
            Next
        End Sub
    End Class

    Public Class UltraDataColumn
        Private ReadOnly _key As String

        Public Sub New(ByVal key As String)
            _key = key
        End Sub

        Friend ReadOnly Property Key() As String
            Get
                Return _key
            End Get
        End Property
    End Class

End Namespace
