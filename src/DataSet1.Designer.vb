'------------------------------------------------------------------------------
' The typed DataSet DataSet1, with only the members the program calls. The settings name an
' Access database through Jet (TerraCuro1ConnectionString), which nothing here can open, so the
' table adapter keeps the License table in a plain data file in the program's folder,
' TerraCuro1.xml.
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On


<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet

    Private tableLicense As LicenseDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DataSet1"
        Me.tableLicense = New LicenseDataTable
        MyBase.Tables.Add(Me.tableLicense)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property License() As LicenseDataTable
        Get
            Return Me.tableLicense
        End Get
    End Property

    <Global.System.Serializable()>  _
    Partial Public Class LicenseDataTable
        Inherits Global.System.Data.DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("License")
            Me.Columns.Add("LicenseKey", GetType(String))
        End Sub
    End Class
End Class

Namespace DataSet1TableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class LicenseTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean = True

        Private Shared ReadOnly Property DataFile() As String
            Get
                Return Global.System.IO.Path.Combine(Global.System.AppDomain.CurrentDomain.BaseDirectory, "TerraCuro1.xml")
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Overridable Function Fill(ByVal dataTable As DataSet1.LicenseDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            If Not Global.System.IO.File.Exists(DataFile) Then
                Return 0
            End If
            Dim before As Integer = dataTable.Rows.Count
            dataTable.ReadXml(DataFile)
            Return dataTable.Rows.Count - before
        End Function

        Public Overridable Function Insert(ByVal LicenseKey As String) As Integer
            Dim table As New DataSet1.LicenseDataTable
            If Global.System.IO.File.Exists(DataFile) Then
                table.ReadXml(DataFile)
            End If
            table.Rows.Add(LicenseKey)
            table.WriteXml(DataFile, Global.System.Data.XmlWriteMode.WriteSchema)
            Return 1
        End Function
    End Class
End Namespace
