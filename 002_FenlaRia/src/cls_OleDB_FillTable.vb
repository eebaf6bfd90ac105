' Event argument types for row, column-update, fill and clear events. RowBeforeEventArgs and
' ColumnBeforeUpdateEventArgs derive from their After types and add a writable Cancel flag that
' starts False. BeforeFill and BeforeClearDataTable carry only that flag. Whoever raises the event
' can read the flag back after handlers run. Row and column data are set once in the constructor
' and exposed read-only.
Imports System
Imports System.Data

Public Class RowAfterEventArgs
  Inherits System.EventArgs
  Private _Row As System.Data.DataRow
  Public ReadOnly Property Row As System.Data.DataRow
    Get
      Return _Row
    End Get
  End Property
  Public Sub New(ByVal Row As System.Data.DataRow)
    _Row = Row
  End Sub
End Class

''' <summary>
''' Inherits RowAfterEventArgs, so before and after handlers read the row through the same Row
''' property.
''' </summary>
Public Class RowBeforeEventArgs
  Inherits RowAfterEventArgs
  Private _Cancel As Boolean
  Public Property Cancel As Boolean
    Get
      Return _Cancel
    End Get
    Set(ByVal value As Boolean)
      _Cancel = value
    End Set
  End Property
  Public Sub New(ByVal Row As System.Data.DataRow)
    MyBase.New(Row)

  End Sub
End Class

''' <summary>
''' Snapshot of one cell change: the column, its old and new value, and the owning row, all fixed at
''' construction.
''' </summary>
Public Class ColumnAfterUpdateEventArgs
  Inherits System.EventArgs
  Private _Column As DataColumn
  Private _OldValue As Object
  Private _NewValue As Object
  Private _Row As DataRow
  Public ReadOnly Property Column As DataColumn
    Get
      Return _Column
    End Get
  End Property
  Public ReadOnly Property OldValue As Object
    Get
      Return _OldValue
    End Get
  End Property
  Public ReadOnly Property NewValue As Object
    Get
      Return _NewValue
    End Get
  End Property
  Public ReadOnly Property Row As DataRow
    Get
      Return _Row
    End Get
  End Property

  Public Sub New(ByVal Column As System.Data.DataColumn,
                 ByVal OldValue As Object,
                 ByVal NewValue As Object,
                 ByVal Row As DataRow)
    _Column = Column
    _OldValue = OldValue
    _NewValue = NewValue
    _Row = Row
  End Sub

End Class


''' <summary>
''' Adds Cancel on top of the same four read-only values, so a before handler sees the proposed
''' NewValue next to OldValue.
''' </summary>
Public Class ColumnBeforeUpdateEventArgs
  Inherits ColumnAfterUpdateEventArgs
  Private _Cancel As Boolean
  Public Property Cancel As Boolean
    Get
      Return _Cancel
    End Get
    Set(ByVal value As Boolean)
      _Cancel = value
    End Set
  End Property

  Public Sub New(ByVal Column As System.Data.DataColumn,
                 ByVal OldValue As Object,
                 ByVal NewValue As Object,
                 ByVal Row As DataRow)
    MyBase.New(Column, OldValue, NewValue, Row)
  End Sub
End Class

Public Class BeforeFillEventArgs
  Inherits System.EventArgs
  Public Sub New()

  End Sub
  Private _Cancel As Boolean
  Public Property Cancel As Boolean
    Get
      Return _Cancel
    End Get
    Set(ByVal value As Boolean)
      _Cancel = value
    End Set
  End Property
End Class

Public Class BeforeClearDataTableEventArgs
  Inherits System.EventArgs
  Public Sub New()

  End Sub
  Private _Cancel As Boolean
  Public Property Cancel As Boolean
    Get
      Return _Cancel
    End Get
    Set(ByVal value As Boolean)
      _Cancel = value
    End Set
  End Property
End Class

''' <summary>
''' Carries no data beyond the base EventArgs.
''' </summary>
Public Class AfterClearDataTableEventArgs
  Inherits System.EventArgs
  Public Sub New()
  End Sub
End Class
