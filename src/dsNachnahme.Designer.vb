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
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class addin_kreditkarte_nachnameerf_varsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As MySqlDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            ' One settings row: the update and delete need no key.
            Me._adapter = New MySqlDataAdapter("SELECT AuszugsGruppe, AuszugsDatum, Buchungenfile FROM addin_kreditkarte_nachnameerf_vars", New MySqlConnection(IntraSell_DLL.FunctionsDB.GetConnString()))
            Me._adapter.InsertCommand = New MySqlCommand("INSERT INTO addin_kreditkarte_nachnameerf_vars (AuszugsGruppe, AuszugsDatum, Buchungenfile) VALUES (@AuszugsGruppe, @AuszugsDatum, @Buchungenfile)")
            Me._adapter.UpdateCommand = New MySqlCommand("UPDATE addin_kreditkarte_nachnameerf_vars SET AuszugsGruppe = @AuszugsGruppe, AuszugsDatum = @AuszugsDatum, Buchungenfile = @Buchungenfile")
            For Each c As MySqlCommand In New MySqlCommand() {Me._adapter.InsertCommand, Me._adapter.UpdateCommand}
                c.Parameters.Add("@AuszugsGruppe", MySqlDbType.VarChar, 0, "AuszugsGruppe")
                c.Parameters.Add("@AuszugsDatum", MySqlDbType.Date, 0, "AuszugsDatum")
                c.Parameters.Add("@Buchungenfile", MySqlDbType.VarChar, 0, "Buchungenfile")
            Next
            Me._adapter.DeleteCommand = New MySqlCommand("DELETE FROM addin_kreditkarte_nachnameerf_vars")
            Me.ClearBeforeFill = true
        End Sub
        
        Friend Property Connection() As MySqlConnection
            Get
                Return Me._adapter.SelectCommand.Connection
            End Get
            Set
                For Each c As MySqlCommand In New MySqlCommand() {Me._adapter.SelectCommand, Me._adapter.InsertCommand, Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}
                    c.Connection = value
                Next
            End Set
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Public Overridable Overloads Function Fill(ByVal dataTable As dsNachnahme.addin_kreditkarte_nachnameerf_varsDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me._adapter.Fill(dataTable)
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataTable As dsNachnahme.addin_kreditkarte_nachnameerf_varsDataTable) As Integer
            Return Me._adapter.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class addin_kreditkarte_nachnameerf_eingangTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As MySqlDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me._adapter = New MySqlDataAdapter("SELECT Nr, AuszugsGruppe, Auszugsdatum, KundNr, AuftragNr, NNBetrag, Exportiert, ErfDatum FROM addin_kreditkarte_nachnameerf_eingang WHERE AuszugsGruppe = @AuszugsGruppe ORDER BY Nr", New MySqlConnection(IntraSell_DLL.FunctionsDB.GetConnString()))
            Me._adapter.SelectCommand.Parameters.Add("@AuszugsGruppe", MySqlDbType.VarChar)
            Me._adapter.InsertCommand = New MySqlCommand("INSERT INTO addin_kreditkarte_nachnameerf_eingang (AuszugsGruppe, Auszugsdatum, KundNr, AuftragNr, NNBetrag, Exportiert, ErfDatum) VALUES (@AuszugsGruppe, @Auszugsdatum, @KundNr, @AuftragNr, @NNBetrag, @Exportiert, @ErfDatum)")
            Me._adapter.UpdateCommand = New MySqlCommand("UPDATE addin_kreditkarte_nachnameerf_eingang SET AuszugsGruppe = @AuszugsGruppe, Auszugsdatum = @Auszugsdatum, KundNr = @KundNr, AuftragNr = @AuftragNr, NNBetrag = @NNBetrag, Exportiert = @Exportiert, ErfDatum = @ErfDatum WHERE Nr = @Original_Nr")
            For Each c As MySqlCommand In New MySqlCommand() {Me._adapter.InsertCommand, Me._adapter.UpdateCommand}
                c.Parameters.Add("@AuszugsGruppe", MySqlDbType.VarChar, 0, "AuszugsGruppe")
                c.Parameters.Add("@Auszugsdatum", MySqlDbType.Date, 0, "Auszugsdatum")
                c.Parameters.Add("@KundNr", MySqlDbType.Int32, 0, "KundNr")
                c.Parameters.Add("@AuftragNr", MySqlDbType.Int32, 0, "AuftragNr")
                c.Parameters.Add("@NNBetrag", MySqlDbType.Decimal, 0, "NNBetrag")
                c.Parameters.Add("@Exportiert", MySqlDbType.Byte, 0, "Exportiert")
                c.Parameters.Add("@ErfDatum", MySqlDbType.DateTime, 0, "ErfDatum")
            Next
            Me._adapter.DeleteCommand = New MySqlCommand("DELETE FROM addin_kreditkarte_nachnameerf_eingang WHERE Nr = @Original_Nr")
            For Each c As MySqlCommand In New MySqlCommand() {Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}
                c.Parameters.Add("@Original_Nr", MySqlDbType.Int32, 0, "Nr").SourceVersion = Global.System.Data.DataRowVersion.Original
            Next
            Me.ClearBeforeFill = true
        End Sub
        
        Friend Property Connection() As MySqlConnection
            Get
                Return Me._adapter.SelectCommand.Connection
            End Get
            Set
                For Each c As MySqlCommand In New MySqlCommand() {Me._adapter.SelectCommand, Me._adapter.InsertCommand, Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}
                    c.Connection = value
                Next
            End Set
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Public Overridable Overloads Function Fill(ByVal dataTable As dsNachnahme.addin_kreditkarte_nachnameerf_eingangDataTable, ByVal AuszugsGruppe As String) As Integer
            Me._adapter.SelectCommand.Parameters(0).Value = AuszugsGruppe
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me._adapter.Fill(dataTable)
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataTable As dsNachnahme.addin_kreditkarte_nachnameerf_eingangDataTable) As Integer
            Return Me._adapter.Update(dataTable)
        End Function
        
        Public Overridable Overloads Function Insert(ByVal AuszugsGruppe As String, ByVal Auszugsdatum As Date, ByVal KundNr As Integer, ByVal AuftragNr As Integer, ByVal NNBetrag As Decimal, ByVal Exportiert As Boolean, ByVal ErfDatum As Date) As Integer
            Dim cmd As MySqlCommand = Me._adapter.InsertCommand
            Dim values() As Object = {AuszugsGruppe, Auszugsdatum, KundNr, AuftragNr, NNBetrag, Exportiert, ErfDatum}
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters(i).Value = values(i)
            Next
            Dim previousConnectionState As Global.System.Data.ConnectionState = cmd.Connection.State
            If ((cmd.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                cmd.Connection.Open
            End If
            Try 
                Return cmd.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    cmd.Connection.Close
                End If
            End Try
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class addin_kreditkarte_nachnameErf_CheckTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As MySqlDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            ' The orders since a date with their customers' names; wohin holds the invoice made from the order.
            Me._adapter = New MySqlDataAdapter("SELECT v.Nummer, v.KundNr, CONCAT_WS(' ', a.Firma, a.Vorname, a.Name) AS KundenNamen, v.SummeBrutto AS Total, v.Datum, v.bezahlt AS Bezahlt, v.wohin AS Wohin, v.Typ FROM buchVorgang v LEFT JOIN ofAdressen a ON a.IDNR = v.KundNr WHERE v.Typ = 'AU' AND v.Datum >= @Datum ORDER BY v.Nummer", New MySqlConnection(IntraSell_DLL.FunctionsDB.GetConnString()))
            Me._adapter.SelectCommand.Parameters.Add("@Datum", MySqlDbType.DateTime)
            Me.ClearBeforeFill = true
        End Sub
        
        Friend Property Connection() As MySqlConnection
            Get
                Return Me._adapter.SelectCommand.Connection
            End Get
            Set
                Me._adapter.SelectCommand.Connection = value
            End Set
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Public Overridable Overloads Function Fill(ByVal dataTable As dsNachnahme.addin_kreditkarte_nachnameErf_CheckDataTable, ByVal Datum As Date) As Integer
            Me._adapter.SelectCommand.Parameters(0).Value = Datum
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me._adapter.Fill(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class BMDExportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As MySqlDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            ' The entries not yet exported as BMD booking lines: the customer's account (konto) against the
            ' statement group (gkonto), credit side (buchcode 2), bank symbol, no tax or discount.
            Me._adapter = New MySqlDataAdapter("SELECT 0 AS satzart, AuszugsGruppe AS gkonto, KundNr AS konto, AuftragNr AS belegnr, NNBetrag AS betrag, CONCAT('Zahlung ', AuftragNr) AS text, 'BK' AS buchsymbol, DATE_FORMAT(Auszugsdatum, '%d.%m.%Y') AS belegdatum, 2 AS buchcode, DATE_FORMAT(Auszugsdatum, '%d.%m.%Y') AS buchdatum, 0 AS mwst, 0 AS skontopz FROM addin_kreditkarte_nachnameerf_eingang WHERE Exportiert = 0 OR Exportiert IS NULL ORDER BY Nr", New MySqlConnection(IntraSell_DLL.FunctionsDB.GetConnString()))
            Me.ClearBeforeFill = true
        End Sub
        
        Friend Property Connection() As MySqlConnection
            Get
                Return Me._adapter.SelectCommand.Connection
            End Get
            Set
                Me._adapter.SelectCommand.Connection = value
            End Set
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Public Overridable Overloads Function Fill(ByVal dataTable As dsNachnahme.BMDExportDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me._adapter.Fill(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class addin_zahlungseingangTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As MySqlDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me._adapter = New MySqlDataAdapter("SELECT Nr, KontoNr AS Kontonr, Datum, Kundenname, KundNr, AuftragNr, Betrag, ZahlungZugeordnet, AuszugsGruppe, ImportiertAm FROM addin_zahlungseingang WHERE Datum >= @Von AND Datum <= @Bis ORDER BY Datum, Nr", New MySqlConnection(IntraSell_DLL.FunctionsDB.GetConnString()))
            Me._adapter.SelectCommand.Parameters.Add("@Von", MySqlDbType.DateTime)
            Me._adapter.SelectCommand.Parameters.Add("@Bis", MySqlDbType.DateTime)
            Me.ClearBeforeFill = true
        End Sub
        
        Friend Property Connection() As MySqlConnection
            Get
                Return Me._adapter.SelectCommand.Connection
            End Get
            Set
                Me._adapter.SelectCommand.Connection = value
            End Set
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Public Overridable Overloads Function Fill(ByVal dataTable As dsNachnahme.addin_zahlungseingangDataTable, ByVal Von As Date, ByVal Bis As Date) As Integer
            Me._adapter.SelectCommand.Parameters(0).Value = Von
            Me._adapter.SelectCommand.Parameters(1).Value = Bis
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me._adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
