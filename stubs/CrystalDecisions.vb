' Stand-in for Crystal Reports (a report renderer that cannot be had here). It keeps the tables a
' report is given, by name, and its viewer shows each of them as a read-only grid titled with the
' table's name, so a person reads the report's data. The .rpt layouts are not rendered.
Imports System.ComponentModel

Namespace Global.CrystalDecisions.Shared
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace Global.CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class
End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Inherits Component

        ''' <summary>The tables bound to the report, in the order they were bound.</summary>
        Public ReadOnly Property Database As New Database
        Public ReadOnly Property ReportDefinition As New ReportDefinition

        ''' <summary>Binds every table of ds under its own name.</summary>
        Public Sub SetDataSource(ByVal ds As DataSet)
            For Each dt As DataTable In ds.Tables
                Database.Tables(dt.TableName).SetDataSource(dt)
            Next
        End Sub

        ''' <summary>Lets go of the bound tables.</summary>
        Public Sub Close()
            Database.Tables.Clear()
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String
        Public Overridable Property NewGenerator() As Boolean
        Public Overridable Property FullResourceName() As String
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits List(Of Table)

        ''' <summary>The report's table of that name; a name not yet used adds it.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Table
            Get
                Dim found As Table = Find(Function(t) t.Name = name)
                If found Is Nothing Then
                    found = New Table(name)
                    Add(found)
                End If
                Return found
            End Get
        End Property
    End Class

    Public Class Table
        Public ReadOnly Property Name As String
        Public Property Data As DataTable

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Sub SetDataSource(ByVal dt As DataTable)
            Data = dt
        End Sub
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    Public Class Sections
        Inherits List(Of Section)

        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                While Count <= index
                    Add(New Section)
                End While
                Return MyBase.Item(index)
            End Get
        End Property
    End Class

    Public Class Section
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits Panel

        Private source As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        Public Sub New()
            AutoScroll = True
        End Sub

        ''' <summary>Setting a report shows one read-only grid for each of its tables.</summary>
        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Controls.Clear()
                Dim report = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If report Is Nothing Then Exit Property
                ' Docked controls stack from the last added, so add the tables in reverse order.
                For i As Integer = report.Database.Tables.Count - 1 To 0 Step -1
                    Dim table = report.Database.Tables(i)
                    Dim box As New GroupBox With {.Text = table.Name, .Dock = DockStyle.Top, .Height = 220}
                    Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = table.Data}
                    box.Controls.Add(grid)
                    Controls.Add(box)
                Next
            End Set
        End Property
    End Class
End Namespace
