Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsGLS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsGLS
    Inherits Global.System.Data.DataSet
    
    Private tableGLSExport As GLSExportDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GLSExport() As GLSExportDataTable
        Get
            Return Me.tableGLSExport
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "dsGLS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsGLS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGLSExport = New GLSExportDataTable()
        MyBase.Tables.Add(Me.tableGLSExport)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class GLSExportDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLSExportRow)
        
        Private columnID_Nummer As Global.System.Data.DataColumn
        
        Private columnKundennummer As Global.System.Data.DataColumn
        
        Private columnAnrede As Global.System.Data.DataColumn
        
        Private columnName1 As Global.System.Data.DataColumn
        
        Private columnName2 As Global.System.Data.DataColumn
        
        Private columnName3 As Global.System.Data.DataColumn
        
        Private columnStraße As Global.System.Data.DataColumn
        
        Private columnLänderkennzeichen As Global.System.Data.DataColumn
        
        Private columnPostleitzahl As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnTelefonnummer As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnBetrag As Global.System.Data.DataColumn
        
        Private columnProduktart As Global.System.Data.DataColumn
        
        Private columnMandantNr As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "GLSExport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLSExportDataTable()
        End Function
        
        Private Sub InitClass()
            Me.columnID_Nummer = New Global.System.Data.DataColumn("ID-Nummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Nummer)
            Me.columnKundennummer = New Global.System.Data.DataColumn("Kundennummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundennummer)
            Me.columnAnrede = New Global.System.Data.DataColumn("Anrede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnrede)
            Me.columnName1 = New Global.System.Data.DataColumn("Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName1)
            Me.columnName2 = New Global.System.Data.DataColumn("Name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName2)
            Me.columnName3 = New Global.System.Data.DataColumn("Name3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName3)
            Me.columnStraße = New Global.System.Data.DataColumn("Straße", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStraße)
            Me.columnLänderkennzeichen = New Global.System.Data.DataColumn("Länderkennzeichen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLänderkennzeichen)
            Me.columnPostleitzahl = New Global.System.Data.DataColumn("Postleitzahl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostleitzahl)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnTelefonnummer = New Global.System.Data.DataColumn("Telefonnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonnummer)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnBetrag = New Global.System.Data.DataColumn("Betrag", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetrag)
            Me.columnProduktart = New Global.System.Data.DataColumn("Produktart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduktart)
            Me.columnMandantNr = New Global.System.Data.DataColumn("MandantNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMandantNr)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GLSExportRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GLSExportRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GLSExportRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class

Namespace dsGLSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class GLSExportTableAdapter
        Inherits TableAdapterBase
        
        Public Overloads Function Fill(ByVal dataTable As dsGLS.GLSExportDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT v.Nummer AS `ID-Nummer`, a.IDNR AS Kundennummer, a.Anrede, a.Name AS Name1, a.Vorname AS Name2, a.Firma AS Name3, "& _ 
                "a.Adresse AS `Straße`, l.IsoCode2 AS `Länderkennzeichen`, a.PLZ AS Postleitzahl, a.Ort, a.Tel AS Telefonnummer, a.Email, "& _ 
                "v.SummeBrutto AS Betrag, '' AS Produktart, v.Mandant AS MandantNr "& _ 
                "FROM buchVorgang v INNER JOIN ofAdressen a ON a.IDNR = IFNULL(v.KundNr2, v.KundNr) LEFT JOIN grLand l ON l.IDNR = a.Land "& _ 
                "WHERE v.Typ = 'AU' AND v.abgeschlossen = 0 ORDER BY v.Nummer")
        End Function
    End Class
End Namespace
