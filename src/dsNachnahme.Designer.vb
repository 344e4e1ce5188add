Option Strict Off
Option Explicit On

Imports MySql.Data.MySqlClient

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsNachnahme
    Inherits Global.System.Data.DataSet
    
    Private tableaddin_kreditkarte_nachnameerf_vars As addin_kreditkarte_nachnameerf_varsDataTable
    
    Private tableaddin_kreditkarte_nachnameerf_eingang As addin_kreditkarte_nachnameerf_eingangDataTable
    
    Private tableaddin_kreditkarte_nachnameErf_Check As addin_kreditkarte_nachnameErf_CheckDataTable
    
    Private tableBMDExport As BMDExportDataTable
    
    Private tableaddin_zahlungseingang As addin_zahlungseingangDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property addin_kreditkarte_nachnameerf_vars() As addin_kreditkarte_nachnameerf_varsDataTable
        Get
            Return Me.tableaddin_kreditkarte_nachnameerf_vars
        End Get
    End Property
    
    Public ReadOnly Property addin_kreditkarte_nachnameerf_eingang() As addin_kreditkarte_nachnameerf_eingangDataTable
        Get
            Return Me.tableaddin_kreditkarte_nachnameerf_eingang
        End Get
    End Property
    
    Public ReadOnly Property addin_kreditkarte_nachnameErf_Check() As addin_kreditkarte_nachnameErf_CheckDataTable
        Get
            Return Me.tableaddin_kreditkarte_nachnameErf_Check
        End Get
    End Property
    
    Public ReadOnly Property BMDExport() As BMDExportDataTable
        Get
            Return Me.tableBMDExport
        End Get
    End Property
    
    Public ReadOnly Property addin_zahlungseingang() As addin_zahlungseingangDataTable
        Get
            Return Me.tableaddin_zahlungseingang
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "dsNachnahme"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsNachnahme.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaddin_kreditkarte_nachnameerf_vars = New addin_kreditkarte_nachnameerf_varsDataTable()
        MyBase.Tables.Add(Me.tableaddin_kreditkarte_nachnameerf_vars)
        Me.tableaddin_kreditkarte_nachnameerf_eingang = New addin_kreditkarte_nachnameerf_eingangDataTable()
        MyBase.Tables.Add(Me.tableaddin_kreditkarte_nachnameerf_eingang)
        Me.tableaddin_kreditkarte_nachnameErf_Check = New addin_kreditkarte_nachnameErf_CheckDataTable()
        MyBase.Tables.Add(Me.tableaddin_kreditkarte_nachnameErf_Check)
        Me.tableBMDExport = New BMDExportDataTable()
        MyBase.Tables.Add(Me.tableBMDExport)
        Me.tableaddin_zahlungseingang = New addin_zahlungseingangDataTable()
        MyBase.Tables.Add(Me.tableaddin_zahlungseingang)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class addin_kreditkarte_nachnameerf_varsDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("addin_kreditkarte_nachnameerf_vars")
            MyBase.Columns.Add("AuszugsGruppe", GetType(String))
            MyBase.Columns.Add("AuszugsDatum", GetType(Date))
            MyBase.Columns.Add("Buchungenfile", GetType(String))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class addin_kreditkarte_nachnameerf_eingangDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("addin_kreditkarte_nachnameerf_eingang")
            With MyBase.Columns.Add("Nr", GetType(Integer))
                .AutoIncrement = true
                .AutoIncrementSeed = -1
                .AutoIncrementStep = -1
            End With
            MyBase.Columns.Add("AuszugsGruppe", GetType(String))
            MyBase.Columns.Add("Auszugsdatum", GetType(Date))
            MyBase.Columns.Add("KundNr", GetType(Integer))
            MyBase.Columns.Add("AuftragNr", GetType(Integer))
            MyBase.Columns.Add("NNBetrag", GetType(Decimal))
            MyBase.Columns.Add("Exportiert", GetType(Boolean))
            MyBase.Columns.Add("ErfDatum", GetType(Date))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class. Nummer and KundNr are text and Bezahlt is a number,
    '''so the form's filter (LIKE on both, Bezahlt compared with 0) runs on them.
    '''</summary>
    Partial Public Class addin_kreditkarte_nachnameErf_CheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of addin_kreditkarte_nachnameErf_CheckRow)
        
        Private columnNummer As Global.System.Data.DataColumn
        
        Private columnKundNr As Global.System.Data.DataColumn
        
        Private columnKundenNamen As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnWohin As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "addin_kreditkarte_nachnameErf_Check"
            Me.columnNummer = MyBase.Columns.Add("Nummer", GetType(String))
            Me.columnKundNr = MyBase.Columns.Add("KundNr", GetType(String))
            Me.columnKundenNamen = MyBase.Columns.Add("KundenNamen", GetType(String))
            Me.columnTotal = MyBase.Columns.Add("Total", GetType(Decimal))
            MyBase.Columns.Add("Datum", GetType(Date))
            MyBase.Columns.Add("Bezahlt", GetType(Integer))
            Me.columnWohin = MyBase.Columns.Add("Wohin", GetType(String))
            MyBase.Columns.Add("Typ", GetType(String))
        End Sub
        
        Public ReadOnly Property NummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNummer
            End Get
        End Property
        
        Public ReadOnly Property KundNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundNr
            End Get
        End Property
        
        Public ReadOnly Property KundenNamenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundenNamen
            End Get
        End Property
        
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        Public ReadOnly Property WohinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWohin
            End Get
        End Property
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New addin_kreditkarte_nachnameErf_CheckRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(addin_kreditkarte_nachnameErf_CheckRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class BMDExportDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("BMDExport")
            For Each name As String In New String() {"satzart", "gkonto", "konto", "belegnr"}
                MyBase.Columns.Add(name, GetType(String))
            Next
            MyBase.Columns.Add("betrag", GetType(Decimal))
            For Each name As String In New String() {"text", "buchsymbol", "belegdatum", "buchcode", "buchdatum", "mwst", "skontopz"}
                MyBase.Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class addin_zahlungseingangDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("addin_zahlungseingang")
            MyBase.Columns.Add("Nr", GetType(Integer))
            MyBase.Columns.Add("Kontonr", GetType(String))
            MyBase.Columns.Add("Datum", GetType(Date))
            MyBase.Columns.Add("Kundenname", GetType(String))
            MyBase.Columns.Add("KundNr", GetType(Integer))
            MyBase.Columns.Add("AuftragNr", GetType(Integer))
            MyBase.Columns.Add("Betrag", GetType(Decimal))
            MyBase.Columns.Add("ZahlungZugeordnet", GetType(Boolean))
            MyBase.Columns.Add("AuszugsGruppe", GetType(String))
            MyBase.Columns.Add("ImportiertAm", GetType(Date))
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class addin_kreditkarte_nachnameErf_CheckRow
        Inherits Global.System.Data.DataRow
        
        Private tableaddin_kreditkarte_nachnameErf_Check As addin_kreditkarte_nachnameErf_CheckDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaddin_kreditkarte_nachnameErf_Check = CType(Me.Table,addin_kreditkarte_nachnameErf_CheckDataTable)
        End Sub
        
        Public Property Nummer() As String
            Get
                Return CType(Me(Me.tableaddin_kreditkarte_nachnameErf_Check.NummerColumn),String)
            End Get
            Set
                Me(Me.tableaddin_kreditkarte_nachnameErf_Check.NummerColumn) = value
            End Set
        End Property
        
        Public Property KundNr() As String
            Get
                If Me.IsNull(Me.tableaddin_kreditkarte_nachnameErf_Check.KundNrColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableaddin_kreditkarte_nachnameErf_Check.KundNrColumn),String)
                End If
            End Get
            Set
                Me(Me.tableaddin_kreditkarte_nachnameErf_Check.KundNrColumn) = value
            End Set
        End Property
        
        Public Property KundenNamen() As String
            Get
                Return CType(Me(Me.tableaddin_kreditkarte_nachnameErf_Check.KundenNamenColumn),String)
            End Get
            Set
                Me(Me.tableaddin_kreditkarte_nachnameErf_Check.KundenNamenColumn) = value
            End Set
        End Property
        
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableaddin_kreditkarte_nachnameErf_Check.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Total in Tabelle addin_kreditkarte_nachnameErf_Check ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaddin_kreditkarte_nachnameErf_Check.TotalColumn) = value
            End Set
        End Property
        
        Public Property Wohin() As String
            Get
                Return CType(Me(Me.tableaddin_kreditkarte_nachnameErf_Check.WohinColumn),String)
            End Get
            Set
                Me(Me.tableaddin_kreditkarte_nachnameErf_Check.WohinColumn) = value
            End Set
        End Property
        
        Public Function IsKundenNamenNull() As Boolean
            Return Me.IsNull(Me.tableaddin_kreditkarte_nachnameErf_Check.KundenNamenColumn)
        End Function
        
        Public Function IsWohinNull() As Boolean
            Return Me.IsNull(Me.tableaddin_kreditkarte_nachnameErf_Check.WohinColumn)
        End Function
    End Class
End Class

Namespace dsNachnahmeTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class addin_kreditkarte_nachnameerf_varsTableAdapter
        Inherits TableAdapterBase
        
        Public Sub New()
            ' One settings row: the update and delete need no key.
            Dim columns() As String = {"AuszugsGruppe:VarChar", "AuszugsDatum:Date", "Buchungenfile:VarChar"}
            Me.Adapter.InsertCommand = Command("INSERT INTO addin_kreditkarte_nachnameerf_vars (AuszugsGruppe, AuszugsDatum, Buchungenfile) VALUES (@AuszugsGruppe, @AuszugsDatum, @Buchungenfile)", columns)
            Me.Adapter.UpdateCommand = Command("UPDATE addin_kreditkarte_nachnameerf_vars SET AuszugsGruppe = @AuszugsGruppe, AuszugsDatum = @AuszugsDatum, Buchungenfile = @Buchungenfile", columns)
            Me.Adapter.DeleteCommand = Command("DELETE FROM addin_kreditkarte_nachnameerf_vars")
        End Sub
        
        Public Overloads Function Fill(ByVal dataTable As dsNachnahme.addin_kreditkarte_nachnameerf_varsDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT AuszugsGruppe, AuszugsDatum, Buchungenfile FROM addin_kreditkarte_nachnameerf_vars")
        End Function
        
        Public Overloads Function Update(ByVal dataTable As dsNachnahme.addin_kreditkarte_nachnameerf_varsDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class addin_kreditkarte_nachnameerf_eingangTableAdapter
        Inherits TableAdapterBase
        
        Public Sub New()
            Dim columns() As String = {"AuszugsGruppe:VarChar", "Auszugsdatum:Date", "KundNr:Int32", "AuftragNr:Int32", "NNBetrag:Decimal", "Exportiert:Byte", "ErfDatum:DateTime"}
            Me.Adapter.InsertCommand = Command("INSERT INTO addin_kreditkarte_nachnameerf_eingang (AuszugsGruppe, Auszugsdatum, KundNr, AuftragNr, NNBetrag, Exportiert, ErfDatum) VALUES (@AuszugsGruppe, @Auszugsdatum, @KundNr, @AuftragNr, @NNBetrag, @Exportiert, @ErfDatum)", columns)
            Me.Adapter.UpdateCommand = Command("UPDATE addin_kreditkarte_nachnameerf_eingang SET AuszugsGruppe = @AuszugsGruppe, Auszugsdatum = @Auszugsdatum, KundNr = @KundNr, AuftragNr = @AuftragNr, NNBetrag = @NNBetrag, Exportiert = @Exportiert, ErfDatum = @ErfDatum WHERE Nr = @Original_Nr", columns.Concat({"Original_Nr:Int32"}).ToArray())
            Me.Adapter.DeleteCommand = Command("DELETE FROM addin_kreditkarte_nachnameerf_eingang WHERE Nr = @Original_Nr", "Original_Nr:Int32")
        End Sub
        
        Public Overloads Function Fill(ByVal dataTable As dsNachnahme.addin_kreditkarte_nachnameerf_eingangDataTable, ByVal AuszugsGruppe As String) As Integer
            Return Me.FillTable(dataTable, "SELECT Nr, AuszugsGruppe, Auszugsdatum, KundNr, AuftragNr, NNBetrag, Exportiert, ErfDatum FROM addin_kreditkarte_nachnameerf_eingang WHERE AuszugsGruppe = @AuszugsGruppe ORDER BY Nr", _
                New MySqlParameter("@AuszugsGruppe", MySqlDbType.VarChar) With {.Value = AuszugsGruppe})
        End Function
        
        Public Overloads Function Update(ByVal dataTable As dsNachnahme.addin_kreditkarte_nachnameerf_eingangDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
        
        Public Overloads Function Insert(ByVal AuszugsGruppe As String, ByVal Auszugsdatum As Date, ByVal KundNr As Integer, ByVal AuftragNr As Integer, ByVal NNBetrag As Decimal, ByVal Exportiert As Boolean, ByVal ErfDatum As Date) As Integer
            Return Me.Execute(Me.Adapter.InsertCommand, AuszugsGruppe, Auszugsdatum, KundNr, AuftragNr, NNBetrag, Exportiert, ErfDatum)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class addin_kreditkarte_nachnameErf_CheckTableAdapter
        Inherits TableAdapterBase
        
        ' The orders since a date with their customers' names; wohin holds the invoice made from the order.
        Public Overloads Function Fill(ByVal dataTable As dsNachnahme.addin_kreditkarte_nachnameErf_CheckDataTable, ByVal Datum As Date) As Integer
            Return Me.FillTable(dataTable, "SELECT v.Nummer, v.KundNr, CONCAT_WS(' ', a.Firma, a.Vorname, a.Name) AS KundenNamen, v.SummeBrutto AS Total, v.Datum, v.bezahlt AS Bezahlt, v.wohin AS Wohin, v.Typ FROM buchVorgang v LEFT JOIN ofAdressen a ON a.IDNR = v.KundNr WHERE v.Typ = 'AU' AND v.Datum >= @Datum ORDER BY v.Nummer", _
                New MySqlParameter("@Datum", MySqlDbType.DateTime) With {.Value = Datum})
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class BMDExportTableAdapter
        Inherits TableAdapterBase
        
        ' The entries not yet exported as BMD booking lines: the customer's account (konto) against the
        ' statement group (gkonto), credit side (buchcode 2), bank symbol, no tax or discount.
        Public Overloads Function Fill(ByVal dataTable As dsNachnahme.BMDExportDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT 0 AS satzart, AuszugsGruppe AS gkonto, KundNr AS konto, AuftragNr AS belegnr, NNBetrag AS betrag, CONCAT('Zahlung ', AuftragNr) AS text, 'BK' AS buchsymbol, DATE_FORMAT(Auszugsdatum, '%d.%m.%Y') AS belegdatum, 2 AS buchcode, DATE_FORMAT(Auszugsdatum, '%d.%m.%Y') AS buchdatum, 0 AS mwst, 0 AS skontopz FROM addin_kreditkarte_nachnameerf_eingang WHERE Exportiert = 0 OR Exportiert IS NULL ORDER BY Nr")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class addin_zahlungseingangTableAdapter
        Inherits TableAdapterBase
        
        Public Overloads Function Fill(ByVal dataTable As dsNachnahme.addin_zahlungseingangDataTable, ByVal Von As Date, ByVal Bis As Date) As Integer
            Return Me.FillTable(dataTable, "SELECT Nr, KontoNr AS Kontonr, Datum, Kundenname, KundNr, AuftragNr, Betrag, ZahlungZugeordnet, AuszugsGruppe, ImportiertAm FROM addin_zahlungseingang WHERE Datum >= @Von AND Datum <= @Bis ORDER BY Datum, Nr", _
                New MySqlParameter("@Von", MySqlDbType.DateTime) With {.Value = Von}, New MySqlParameter("@Bis", MySqlDbType.DateTime) With {.Value = Bis})
        End Function
    End Class
End Namespace
