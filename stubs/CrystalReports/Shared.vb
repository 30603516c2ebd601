' A plain stand-in for the Crystal Reports renderer, which can't be had here (it is not rebuilt).
' This file holds the CrystalDecisions.Shared members that ReportsLib (001) uses: the logon
' (ConnectionInfo, TableLogOnInfo), parameter values (discrete and range), parameter fields, and
' the export options. The report file format and the work itself are in Engine.vb.

Namespace CrystalDecisions.[Shared]

    Public Class ConnectionInfo
        Public Property ServerName As String = ""
        Public Property DatabaseName As String = ""
        Public Property UserID As String = ""
        Public Property Password As String = ""

        ''' <summary>The SqlClient connection string this logon stands for (SQL login when a user is given).</summary>
        Friend Function ConnectionString() As String
            Dim b As New System.Data.SqlClient.SqlConnectionStringBuilder()
            b.DataSource = ServerName
            If DatabaseName <> "" Then b.InitialCatalog = DatabaseName
            If UserID <> "" Then
                b.UserID = UserID
                b.Password = Password
            Else
                b.IntegratedSecurity = True
            End If
            Return b.ConnectionString
        End Function
    End Class

    Public Class TableLogOnInfo
        Public Property TableName As String = ""
        Public Property ConnectionInfo As New ConnectionInfo
    End Class

    Public Class TableLogOnInfos
        Inherits System.Collections.ObjectModel.Collection(Of TableLogOnInfo)
    End Class

    Public Enum RangeBoundType
        NoBound = 0
        BoundExclusive = 1
        BoundInclusive = 2
    End Enum

    Public MustInherit Class ParameterValue
    End Class

    Public Class ParameterDiscreteValue
        Inherits ParameterValue
        Public Property Value As Object
    End Class

    Public Class ParameterRangeValue
        Inherits ParameterValue
        Public Property StartValue As Object
        Public Property EndValue As Object
        Public Property LowerBoundType As RangeBoundType = RangeBoundType.BoundInclusive
        Public Property UpperBoundType As RangeBoundType = RangeBoundType.BoundInclusive
    End Class

    Public Class ParameterValues
        Inherits System.Collections.ObjectModel.Collection(Of ParameterValue)

        Public Overloads Sub Add(ByVal value As ParameterValue)
            MyBase.Add(value)
        End Sub
    End Class

    Public Enum ParameterType
        ReportParameter = 0
        StoreProcedureParameter = 1
        QueryParameter = 2
    End Enum

    Public Enum DiscreteOrRangeKind
        DiscreteValue = 0
        RangeValue = 1
        DiscreteAndRangeValue = 2
    End Enum

    ''' <summary>A parameter field handed to the viewer (CrystalReportViewer.ParameterFieldInfo).</summary>
    Public Class ParameterField
        Public Property ParameterFieldName As String = ""
        Public Property ParameterType As ParameterType = ParameterType.ReportParameter
        Public Property DiscreteOrRangeKind As DiscreteOrRangeKind = DiscreteOrRangeKind.DiscreteValue
        Public Property CurrentValues As New ParameterValues
    End Class

    Public Class ParameterFields
        Inherits System.Collections.ObjectModel.Collection(Of ParameterField)
    End Class

    Public Enum ExportDestinationType
        NoDestination = 0
        DiskFile = 1
    End Enum

    Public Enum ExportFormatType
        NoFormat = 0
        CrystalReport = 1
        RichText = 2
        WordForWindows = 3
        Excel = 4
        PortableDocFormat = 5
        ExcelRecord = 8
    End Enum

    Public Enum AreaSectionKind
        ''' <summary>
        ''' The real AreaSectionKind and ExportFormatType enums have more members; this stub keeps
        ''' only those listed.
        ''' </summary>
        WholeReport = 255
    End Enum

    Public Interface IExportFormatOptions
    End Interface

    Public Class ExcelFormatOptions
        Implements IExportFormatOptions
        Public Property ExcelAreaType As AreaSectionKind = AreaSectionKind.WholeReport
        Public Property ExcelTabHasColumnHeadings As Boolean = True
        Public Property ExcelUseConstantColumnWidth As Boolean = True
    End Class

    Public Class DiskFileDestinationOptions
        Public Property DiskFileName As String = ""
    End Class

    Public Class ExportOptions
        Public Property ExportDestinationType As ExportDestinationType = ExportDestinationType.NoDestination
        Public Property ExportDestinationOptions As Object
        Public Property ExportFormatType As ExportFormatType = ExportFormatType.NoFormat
        Public Property ExportFormatOptions As Object
    End Class

End Namespace
