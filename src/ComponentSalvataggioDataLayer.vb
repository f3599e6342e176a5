#Region " Importazioni namespace "

Imports System.Data.OleDb
Imports System.ComponentModel

#End Region

Partial Public Class ComponentSalvataggioDataLayer
    Inherits System.ComponentModel.Component

#Region " Codice generato dalla finestra di progettazione componenti "

    'Richiesto da Progettazione componenti
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each select command here is numbered one above the insert, update and delete commands
    ''' declared with it, so the declarations alone do not show which adapter uses which command.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand19 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Declared WithEvents, so a method of this class can handle the adapter's events, such as
    ''' RowUpdating and RowUpdated, through a Handles clause. An OleDbDataAdapter runs its
    ''' SelectCommand in Fill, and in Update runs its insert, update or delete command for each
    ''' changed row.
    ''' </summary>
    Friend WithEvents daOperazioni As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daMisRischio As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand43 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand42 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand42 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand42 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand44 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand43 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand43 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand43 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Friend access lets other code in the same assembly reach this adapter and its commands
    ''' directly, not only through this component.
    ''' </summary>
    Friend WithEvents daPittogrammi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand41 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand40 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand40 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand40 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Like the other adapters, this one holds no connection of its own; its commands supply the
    ''' connection that Fill and Update use.
    ''' </summary>
    Friend WithEvents daFasiVita As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand45 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand44 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand44 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand44 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand42 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand41 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand41 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand41 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' The groups from here down keep the same numbering, each select number being one above that
    ''' of its insert, update and delete commands.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand34 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand33 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand33 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand33 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand35 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand34 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand34 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand34 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' If an adapter's insert, update or delete command is Nothing, Update throws for any changed
    ''' row that needs that command.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand28 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand27 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand27 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand27 As System.Data.OleDb.OleDbCommand

#End Region

End Class
