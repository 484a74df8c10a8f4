' Stand-in for the reporting suite's data access and drawing types: SqlDataSource runs its queries through the provider that app.config names.
Imports System.ComponentModel
Imports System.Configuration
Imports System.Data.Common

Namespace DevExpress.Utils
    Public Structure PointFloat
        Public Property X As Single
        Public Property Y As Single
        Public Sub New(x As Single, y As Single)
            Me.X = x : Me.Y = y
        End Sub
    End Structure
End Namespace

Namespace DevExpress.Drawing
    <Flags> Public Enum DXFontStyle
        Regular = 0
        Bold = 1
        Italic = 2
        Underline = 4
        Strikeout = 8
    End Enum

    Public Enum DXDashStyle
        Solid
        Dash
        Dot
        DashDot
        DashDotDot
    End Enum

    Public Class DXFont
        Public ReadOnly Property Name As String
        Public ReadOnly Property Size As Single
        Public ReadOnly Property Style As DXFontStyle
        Public Sub New(name As String, size As Single, Optional style As DXFontStyle = DXFontStyle.Regular)
            Me.Name = name : Me.Size = size : Me.Style = style
        End Sub
        Friend Function ToFont() As Font
            Return New Font(Name, Size * 100 / 72, CType(Style, FontStyle), GraphicsUnit.World)
        End Function
    End Class

    ''' <summary>Page margins in hundredths of an inch, given as left, right, top, bottom.</summary>
    Public Class DXMargins
        Public Property Left As Single
        Public Property Right As Single
        Public Property Top As Single
        Public Property Bottom As Single
        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
    End Class
End Namespace

Namespace DevExpress.Drawing.Printing
    ''' <summary>Letter is 850 by 1100 hundredths of an inch; Custom is the report's PageWidth by PageHeight.</summary>
    Public Enum DXPaperKind
        Custom = 0
        Letter = 1
    End Enum
End Namespace

Namespace DevExpress.DataAccess.Sql
    Public Class Table
        Public Property Name As String
        Public Property MetaSerializable As String
    End Class

    Public Class ColumnExpression
        Public Property ColumnName As String
        Public Property Table As Table
    End Class

    Public Class Column
        Public Property Expression As ColumnExpression
    End Class

    Public MustInherit Class SqlQuery
        Public Property Name As String
        Friend MustOverride Function Sql() As String
    End Class

    ''' <summary>A query of one table's columns; with no columns it reads them all.</summary>
    Public Class SelectQuery
        Inherits SqlQuery
        Public ReadOnly Property Columns As New List(Of Column)
        Public ReadOnly Property Tables As New List(Of Table)
        Public Property MetaSerializable As String
        Friend Overrides Function Sql() As String
            Dim cols = Columns.Select(Function(c) c.Expression.Table.Name & "." & c.Expression.ColumnName & " AS " & c.Expression.ColumnName
).ToList()
            Return "SELECT " & If(cols.Count = 0, "*", String.Join(", ", cols)) & " FROM " & Tables(0).Name
        End Function
    End Class

    Public Class RelationColumnInfo
        Public Property ParentKeyColumn As String
        Public Property NestedKeyColumn As String
    End Class

    Public Class MasterDetailInfo
        Public Property MasterQueryName As String
        Public Property DetailQueryName As String
        Public ReadOnly Property KeyColumns As New List(Of RelationColumnInfo)
    End Class

    ''' <summary>
    ''' Runs each query through the ADO.NET provider and connection string that app.config gives for
    ''' ConnectionName; the result is one DataTable per query, named as the query, joined by the
    ''' relations whose queries are both present.
    ''' </summary>
    Public Class SqlDataSource
        Inherits Component
        Public Property Name As String
        Public Property ConnectionName As String
        Public Property ResultSchemaSerializable As String
        Public ReadOnly Property Queries As New List(Of SqlQuery)
        Public ReadOnly Property Relations As New List(Of MasterDetailInfo)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Function Fill() As DataSet
            Dim cs = ConfigurationManager.ConnectionStrings(ConnectionName)
            ' The provider row as app.config's system.data section gives it: Mono's GetFactory(name) reads only machine.config.
            Dim providers = CType(ConfigurationManager.GetSection("system.data"), DataSet).Tables(0)
            Dim factory = DbProviderFactories.GetFactory(providers.Rows.Cast(Of DataRow)().First(Function(r) CStr(r("InvariantName")) = cs.ProviderName))
            Dim result As New DataSet()
            Using cn = factory.CreateConnection()
                cn.ConnectionString = cs.ConnectionString
                cn.Open()
                For Each q In Queries
                    Using cmd = cn.CreateCommand()
                        cmd.CommandText = q.Sql()
                        Dim da = factory.CreateDataAdapter()
                        da.SelectCommand = cmd
                        da.Fill(result, q.Name)
                    End Using
                Next
            End Using
            For Each r In Relations
                Dim m = result.Tables(r.MasterQueryName), d = result.Tables(r.DetailQueryName)
                If m Is Nothing OrElse d Is Nothing Then Continue For
                result.Relations.Add(r.MasterQueryName & r.DetailQueryName,
                    r.KeyColumns.Select(Function(k) m.Columns(k.ParentKeyColumn)).ToArray(),
                    r.KeyColumns.Select(Function(k) d.Columns(k.NestedKeyColumn)).ToArray(), False)
            Next
            Return result
        End Function
    End Class
End Namespace
