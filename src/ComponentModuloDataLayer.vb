' Groups, for one data module, a single OLE DB connection, a typed dataset and twenty-one data
' adapters, each of which could carry its own select, insert, update and delete commands, so other
' code can fill and save the dataset through one object. Callers take either constructor: the
' container overload first runs the parameterless one, which calls InitializeComponent, and then
' registers the instance with the container. Disposal explicitly releases only the private
' components container before handing off to the base Component. Option Strict Off allows late
' binding and implicit narrowing conversions in this class, while Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On

Partial Public Class ComponentModuloDataLayer
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' Use this overload when a designer surface or other owner holds the component, so the owner's
    ''' own disposal also disposes this instance. If Container is Nothing, Add throws a
    ''' NullReferenceException only after initialization has already run.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New binds to this class's parameterless constructor rather than any overridable
        ' one, so InitializeComponent always runs before the instance is added to the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' The parameterless constructor is the single initialization path: the container overload
    ''' reaches it through MyClass.New, so any setup added here applies to both ways of creating the
    ''' component.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True when Dispose() is called explicitly and False when the
        ' finalizer calls it, and in the finalizer case managed objects must not be touched, so
        ' the contained components are skipped.
        If disposing Then
            ' The components container can stay Nothing, and this check avoids a
            ' NullReferenceException in that case.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not disposing is True, so Component's own cleanup, such as
        ' raising Disposed and leaving its site, always happens.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' One shared connection; Friend makes it reachable from anywhere in the assembly, and
    ''' WithEvents lets other members of this class handle its events through Handles clauses.
    ''' </summary>
    Friend WithEvents cnnModulo As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Twenty-one adapters follow, declared from here to daDatiModulo; which command objects each
    ''' one uses is decided where they are assigned, not by these declarations.
    ''' </summary>
    Friend WithEvents daAiutiCompilativi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daAiutiValutativi As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' A single dataset of type CynoRo.XModulo, which the adapters could fill and update.
    ''' </summary>
    Friend WithEvents dsModulo As CynoRo.XModulo
    Friend WithEvents daAllegati As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daCapitoliCompilativi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daCapitoliValutativi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daCommi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daElementiCompilativi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daElementiMultipli As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daElementiValutativi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daEsempi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daNorme As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daNormeParagrafi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daNormeParagrafi_RequisitiCompilativi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daNormeParagrafi_RequisitiValutativi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daParagrafi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daRequisitiCompilativi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daRequisitiValutativi As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daRisposteMultiple As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daSezioni As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daVariabili As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daDatiModulo As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The commands come in twenty-one numbered sets of Select, Insert, Update and Delete,
    ''' eighty-four in all. A set's number does not by itself show which adapter owns it, so look up
    ''' the assignments before changing any set.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand10 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' The declarations go straight from set 10 to set 12; set 11 is declared last in the list.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand19 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Set 15 is declared after set 19 and not between 14 and 16, so search by name rather than by
    ''' position in the list.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand21 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand21 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand21 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand21 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Set 11 closes the list; together with the others it completes the numbers 1 through 21, each
    ''' used exactly once.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand11 As System.Data.OleDb.OleDbCommand
#End Region

End Class
