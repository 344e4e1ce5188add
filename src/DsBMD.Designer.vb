Option Strict Off
Option Explicit On

Imports MySql.Data.MySqlClient

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DsBMD
    Inherits Global.System.Data.DataSet
    
    Private tableimpexbmd_vars As impexbmd_varsDataTable
    
    Private tableStammdaten As StammdatenDataTable
    
    Private tableBuchungen As BuchungenDataTable
    
    Private tableimpexbmd_kundengruppenkonten As impexbmd_kundengruppenkontenDataTable
    
    Private tableimpexbmd_landkonten As impexbmd_landkontenDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property impexbmd_vars() As impexbmd_varsDataTable
        Get
            Return Me.tableimpexbmd_vars
        End Get
    End Property
    
    Public ReadOnly Property Stammdaten() As StammdatenDataTable
        Get
            Return Me.tableStammdaten
        End Get
    End Property
    
    Public ReadOnly Property Buchungen() As BuchungenDataTable
        Get
            Return Me.tableBuchungen
        End Get
    End Property
    
    Public ReadOnly Property impexbmd_kundengruppenkonten() As impexbmd_kundengruppenkontenDataTable
        Get
            Return Me.tableimpexbmd_kundengruppenkonten
        End Get
    End Property
    
    Public ReadOnly Property impexbmd_landkonten() As impexbmd_landkontenDataTable
        Get
            Return Me.tableimpexbmd_landkonten
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "DsBMD"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsBMD.xsd"
        Me.EnforceConstraints = true
        Me.tableimpexbmd_vars = New impexbmd_varsDataTable()
        MyBase.Tables.Add(Me.tableimpexbmd_vars)
        Me.tableStammdaten = New StammdatenDataTable()
        MyBase.Tables.Add(Me.tableStammdaten)
        Me.tableBuchungen = New BuchungenDataTable()
        MyBase.Tables.Add(Me.tableBuchungen)
        Me.tableimpexbmd_kundengruppenkonten = New impexbmd_kundengruppenkontenDataTable()
        MyBase.Tables.Add(Me.tableimpexbmd_kundengruppenkonten)
        Me.tableimpexbmd_landkonten = New impexbmd_landkontenDataTable()
        MyBase.Tables.Add(Me.tableimpexbmd_landkonten)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class impexbmd_varsDataTable
        Inherits Global.System.Data.TypedTableBase(Of impexbmd_varsRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "impexbmd_vars"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            Me.PrimaryKey = New Global.System.Data.DataColumn() {MyBase.Columns.Add("ID", GetType(Integer))}
            MyBase.Columns.Add("Stammdatenfile", GetType(String))
            MyBase.Columns.Add("Buchungenfile", GetType(String))
            'The date boxes show the text as it was typed; FormBMD reads it with CDate.
            MyBase.Columns.Add("BuchDatumVon", GetType(String))
            MyBase.Columns.Add("BuchDatumBis", GetType(String))
            'Integer like mandant.IDNR, the value member of ComboBoxMandant.
            MyBase.Columns.Add("Mandant", GetType(Integer))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New impexbmd_varsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(impexbmd_varsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class StammdatenDataTable
        Inherits Global.System.Data.TypedTableBase(Of StammdatenRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Stammdaten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Konto", GetType(Integer))
            MyBase.Columns.Add("MATCHCODE", GetType(String))
            MyBase.Columns.Add("Kundenname", GetType(String))
            MyBase.Columns.Add("Strasse", GetType(String))
            MyBase.Columns.Add("Land", GetType(String))
            MyBase.Columns.Add("PLZ", GetType(String))
            MyBase.Columns.Add("Ort", GetType(String))
            MyBase.Columns.Add("Tel", GetType(String))
            MyBase.Columns.Add("Fax", GetType(String))
            MyBase.Columns.Add("Email", GetType(String))
            MyBase.Columns.Add("uidnr", GetType(String))
            MyBase.Columns.Add("Kontenart", GetType(String))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StammdatenRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StammdatenRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class BuchungenDataTable
        Inherits Global.System.Data.TypedTableBase(Of BuchungenRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Buchungen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("satzart", GetType(Integer))
            MyBase.Columns.Add("konto", GetType(Integer))
            MyBase.Columns.Add("buchdatum", GetType(String))
            MyBase.Columns.Add("gkonto", GetType(String))
            MyBase.Columns.Add("belegdatum", GetType(String))
            MyBase.Columns.Add("belegnr", GetType(Integer))
            MyBase.Columns.Add("buchcode", GetType(Integer))
            MyBase.Columns.Add("buchsymbol", GetType(String))
            MyBase.Columns.Add("text", GetType(String))
            MyBase.Columns.Add("betrag", GetType(Decimal))
            MyBase.Columns.Add("prozent", GetType(Decimal))
            MyBase.Columns.Add("Steuercode", GetType(Integer))
            MyBase.Columns.Add("steuer", GetType(Decimal))
            MyBase.Columns.Add("Land", GetType(String))
            MyBase.Columns.Add("filiale", GetType(String))
            MyBase.Columns.Add("buchsymbol_zahlungen", GetType(String))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BuchungenRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BuchungenRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class impexbmd_kundengruppenkontenDataTable
        Inherits Global.System.Data.TypedTableBase(Of impexbmd_kundengruppenkontenRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "impexbmd_kundengruppenkonten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            Dim columnID As Global.System.Data.DataColumn = MyBase.Columns.Add("ID", GetType(Integer))
            columnID.AutoIncrement = true
            columnID.AutoIncrementSeed = -1
            columnID.AutoIncrementStep = -1
            columnID.ReadOnly = true
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
            MyBase.Columns.Add("Kundengruppe", GetType(String))
            MyBase.Columns.Add("Konto", GetType(String))
            MyBase.Columns.Add("Steuercode", GetType(Integer))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New impexbmd_kundengruppenkontenRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(impexbmd_kundengruppenkontenRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class impexbmd_landkontenDataTable
        Inherits Global.System.Data.TypedTableBase(Of impexbmd_landkontenRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "impexbmd_landkonten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Konto", GetType(String))
            MyBase.Columns.Add("Bezeichnung", GetType(String))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {MyBase.Columns.Add("LandIso2", GetType(String))}
            MyBase.Columns.Add("Steuercode", GetType(Integer))
            MyBase.Columns.Add("UstSatz", GetType(Decimal))
            MyBase.Columns.Add("Filiale", GetType(String))
            MyBase.Columns.Add("LandName", GetType(String))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New impexbmd_landkontenRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(impexbmd_landkontenRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class impexbmd_varsRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StammdatenRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BuchungenRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class impexbmd_kundengruppenkontenRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class impexbmd_landkontenRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class

Namespace DsBMDTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class impexbmd_varsTableAdapter
        Inherits TableAdapterBase
        
        Public Sub New()
            Me.Adapter.UpdateCommand = Command("UPDATE impexbmd_vars SET Stammdatenfile = @Stammdatenfile, Buchungenfile = @Buchungenfile, BuchDatumVon = @BuchDatumVon, BuchDatumBis = @BuchDatumBis, Mandant = @Mandant WHERE ID = @Original_ID", "Stammdatenfile", "Buchungenfile", "BuchDatumVon", "BuchDatumBis", "Mandant", "Original_ID")
        End Sub
        
        Public Overloads Function Fill(ByVal dataTable As DsBMD.impexbmd_varsDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ID, Stammdatenfile, Buchungenfile, BuchDatumVon, BuchDatumBis, Mandant FROM impexbmd_vars")
        End Function
        
        Public Overloads Function Update(ByVal dataTable As DsBMD.impexbmd_varsDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class StammdatenTableAdapter
        Inherits TableAdapterBase
        
        'The customers with an invoice (AR) of the company unit since the date, one row each.
        Public Overloads Function Fill(ByVal dataTable As DsBMD.StammdatenDataTable, ByVal Mandant As Short, ByVal Stichtag As Date) As Integer
            Return Me.FillTable(dataTable, "SELECT a.IDNR AS Konto, a.Name AS MATCHCODE, COALESCE(NULLIF(a.Firma, ''), CONCAT_WS(' ', a.Vorname, a.Name)) AS Kundenname, " & _
                "a.Adresse AS Strasse, l.IsoCode2 AS Land, a.PLZ, a.Ort, a.Tel, a.Fax, a.Email, a.UID AS uidnr, 'D' AS Kontenart " & _
                "FROM ofAdressen a LEFT JOIN grLand l ON l.IDNR = a.Land " & _
                "WHERE a.IDNR IN (SELECT v.KundNr FROM buchVorgang v WHERE v.Typ = 'AR' AND v.Mandant = @Mandant AND v.Datum >= @Stichtag) ORDER BY a.IDNR", _
                New MySqlParameter("@Mandant", Mandant), New MySqlParameter("@Stichtag", Stichtag))
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class BuchungenTableAdapter
        Inherits TableAdapterBase
        
        'One booking line per invoice (AR) of the company unit from Von to Bis; {0} joins the table k that gives gkonto and Steuercode.
        Private Const SQL As String = "SELECT 0 AS satzart, v.KundNr AS konto, DATE_FORMAT(v.Datum, '%d.%m.%Y') AS buchdatum, k.Konto AS gkonto, " & _
            "DATE_FORMAT(v.Datum, '%d.%m.%Y') AS belegdatum, v.Nummer AS belegnr, 1 AS buchcode, 'AR' AS buchsymbol, " & _
            "COALESCE(NULLIF(a.Firma, ''), CONCAT_WS(' ', a.Vorname, a.Name)) AS `text`, v.SummeBrutto AS betrag, " & _
            "ROUND(100 * v.SummeMWST / v.SummeNetto) AS prozent, k.Steuercode, -v.SummeMWST AS steuer, l.IsoCode2 AS Land, {1} AS filiale, 'BK' AS buchsymbol_zahlungen " & _
            "FROM buchVorgang v LEFT JOIN ofAdressen a ON a.IDNR = v.KundNr LEFT JOIN grLand l ON l.IDNR = a.Land {0} " & _
            "WHERE v.Typ = 'AR' AND v.Mandant = @Mandant AND DATE(v.Datum) BETWEEN @Von AND @Bis ORDER BY v.Nummer"
        
        'The counter-account of the customer's group.
        Public Overloads Function Fill(ByVal dataTable As DsBMD.BuchungenDataTable, ByVal Mandant As Short, ByVal Von As Date, ByVal Bis As Date) As Integer
            Return Me.FillTable(dataTable, String.Format(SQL, "LEFT JOIN `ofAdressen-Settings` s ON s.IDNR = v.KundNr LEFT JOIN impexbmd_kundengruppenkonten k ON k.Kundengruppe = s.Kundengruppe", "NULL"), _
                New MySqlParameter("@Mandant", Mandant), New MySqlParameter("@Von", Von), New MySqlParameter("@Bis", Bis))
        End Function
        
        'The counter-account of the customer's country.
        Public Overloads Function FillByLandKonto(ByVal dataTable As DsBMD.BuchungenDataTable, ByVal Mandant As Short, ByVal Von As Date, ByVal Bis As Date) As Integer
            Return Me.FillTable(dataTable, String.Format(SQL, "LEFT JOIN impexbmd_landkonten k ON k.LandIso2 = l.IsoCode2", "k.Filiale"), _
                New MySqlParameter("@Mandant", Mandant), New MySqlParameter("@Von", Von), New MySqlParameter("@Bis", Bis))
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class impexbmd_kundengruppenkontenTableAdapter
        Inherits TableAdapterBase
        
        Public Sub New()
            'The database numbers a new row; the SELECT hands its ID back to the row.
            Me.Adapter.InsertCommand = Command("INSERT INTO impexbmd_kundengruppenkonten (Kundengruppe, Konto, Steuercode) VALUES (@Kundengruppe, @Konto, @Steuercode); SELECT LAST_INSERT_ID() AS ID", "Kundengruppe", "Konto", "Steuercode")
            Me.Adapter.UpdateCommand = Command("UPDATE impexbmd_kundengruppenkonten SET Kundengruppe = @Kundengruppe, Konto = @Konto, Steuercode = @Steuercode WHERE ID = @Original_ID", "Kundengruppe", "Konto", "Steuercode", "Original_ID")
            Me.Adapter.DeleteCommand = Command("DELETE FROM impexbmd_kundengruppenkonten WHERE ID = @Original_ID", "Original_ID")
        End Sub
        
        Public Overloads Function Fill(ByVal dataTable As DsBMD.impexbmd_kundengruppenkontenDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ID, Kundengruppe, Konto, Steuercode FROM impexbmd_kundengruppenkonten ORDER BY ID")
        End Function
        
        Public Overloads Function Update(ByVal dataTable As DsBMD.impexbmd_kundengruppenkontenDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class impexbmd_landkontenTableAdapter
        Inherits TableAdapterBase
        
        Public Sub New()
            Me.Adapter.InsertCommand = Command("INSERT INTO impexbmd_landkonten (Konto, Bezeichnung, LandIso2, Steuercode, UstSatz, Filiale, LandName) VALUES (@Konto, @Bezeichnung, @LandIso2, @Steuercode, @UstSatz, @Filiale, @LandName)", "Konto", "Bezeichnung", "LandIso2", "Steuercode", "UstSatz", "Filiale", "LandName")
            Me.Adapter.UpdateCommand = Command("UPDATE impexbmd_landkonten SET Konto = @Konto, Bezeichnung = @Bezeichnung, LandIso2 = @LandIso2, Steuercode = @Steuercode, UstSatz = @UstSatz, Filiale = @Filiale, LandName = @LandName WHERE LandIso2 = @Original_LandIso2", "Konto", "Bezeichnung", "LandIso2", "Steuercode", "UstSatz", "Filiale", "LandName", "Original_LandIso2")
            Me.Adapter.DeleteCommand = Command("DELETE FROM impexbmd_landkonten WHERE LandIso2 = @Original_LandIso2", "Original_LandIso2")
        End Sub
        
        Public Overloads Function Fill(ByVal dataTable As DsBMD.impexbmd_landkontenDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT Konto, Bezeichnung, LandIso2, Steuercode, UstSatz, Filiale, LandName FROM impexbmd_landkonten ORDER BY LandIso2")
        End Function
        
        Public Overloads Function Update(ByVal dataTable As DsBMD.impexbmd_landkontenDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class
End Namespace
