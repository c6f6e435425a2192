' The typed DataSet behind Form1: the 16 buttons and each button's tasks, joined by
' FK_Buttons_TASKS so that a task must name an existing button.
Public Class MRCFG
    Inherits DataSet

    ''' <summary>
    ''' Buttons and TASKS are created with the DataSet. The constructor adds them to Tables before
    ''' it builds the relation, because Relations.Add throws unless both columns belong to tables of
    ''' this DataSet.
    ''' </summary>
    Public ReadOnly Property Buttons As New ButtonsDataTable
    Public ReadOnly Property TASKS As New TASKSDataTable

    Public Sub New()
        DataSetName = "MRCFG"
        Tables.Add(Buttons)
        Tables.Add(TASKS)
        ' With createConstraints True, this also puts a unique constraint on Buttons.ButtonID and
        ' a foreign key on TASKS.BID. A duplicate ButtonID throws, and so does a task whose
        ' non-null BID names no button. By the foreign key's default cascade rules, deleting a
        ' button deletes its tasks, and changing a ButtonID rewrites their BID.
        Relations.Add("FK_Buttons_TASKS", Buttons.Columns("ButtonID"), TASKS.Columns("BID"), True)
    End Sub

    Public Class ButtonsDataTable
        Inherits TypedTableBase(Of ButtonsRow)

        Public Sub New()
            TableName = "Buttons"
            Columns.Add("ButtonID", GetType(String))
            Columns.Add("BINDEX", GetType(Integer))
        End Sub

        Protected Overrides Function GetRowType() As Type
            Return GetType(ButtonsRow)
        End Function

        ''' <summary>
        ''' DataTable.NewRow and row loading build their rows here, so every row of this table is a
        ''' ButtonsRow. TypedTableBase depends on that when it casts each row while enumerating.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New ButtonsRow(builder)
        End Function
    End Class

    Public Class TASKSDataTable
        Inherits TypedTableBase(Of TASKSRow)

        Public Sub New()
            TableName = "TASKS"
            Columns.Add("TASKTYPE", GetType(String))
            Columns.Add("TASKDETAIL", GetType(String))
            Columns.Add("TASKMISC", GetType(String))
            Columns.Add("BID", GetType(String))
            ' TORDER is a plain integer with no default, auto-increment or uniqueness, so each
            ' task's position must be set explicitly.
            Columns.Add("TORDER", GetType(Integer))
        End Sub

        Protected Overrides Function GetRowType() As Type
            Return GetType(TASKSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New TASKSRow(builder)
        End Function
    End Class

    Public Class ButtonsRow
        Inherits DataRow

        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder. Callers get a row from NewRow.
        ''' </summary>
        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        ''' <summary>
        ''' Each property reads and writes the column of the same name through the row indexer. A
        ''' getter on a cell that still holds DBNull throws InvalidCastException when it converts
        ''' the value.
        ''' </summary>
        Public Property ButtonID As String
            Get
                Return Me("ButtonID")
            End Get
            Set(value As String)
                Me("ButtonID") = value
            End Set
        End Property

        Public Property BINDEX As Integer
            Get
                Return Me("BINDEX")
            End Get
            Set(value As Integer)
                Me("BINDEX") = value
            End Set
        End Property
    End Class

    Public Class TASKSRow
        Inherits DataRow

        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property TASKTYPE As String
            Get
                Return Me("TASKTYPE")
            End Get
            Set(value As String)
                Me("TASKTYPE") = value
            End Set
        End Property

        Public Property TASKDETAIL As String
            Get
                Return Me("TASKDETAIL")
            End Get
            Set(value As String)
                Me("TASKDETAIL") = value
            End Set
        End Property

        Public Property TASKMISC As String
            Get
                Return Me("TASKMISC")
            End Get
            Set(value As String)
                Me("TASKMISC") = value
            End Set
        End Property

        Public Property BID As String
            Get
                Return Me("BID")
            End Get
            Set(value As String)
                Me("BID") = value
            End Set
        End Property

        Public Property TORDER As Integer
            Get
                Return Me("TORDER")
            End Get
            Set(value As Integer)
                Me("TORDER") = value
            End Set
        End Property
    End Class
End Class
