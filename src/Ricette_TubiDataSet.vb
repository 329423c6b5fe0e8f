''' <summary>
''' Dataset delle ricette: la tabella Tubi con le 46 colonne che la griglia e le caselle di cuRicette legano,
''' nell'ordine in cui cuHome e cuHome2 le leggono per indice.
''' </summary>
Public Class Ricette_TubiDataSet
    Inherits DataSet

    Public ReadOnly Property Tubi As DataTable

    Public Sub New()
        Tubi = Tables.Add("Tubi")
        Tubi.Columns.Add("ID", GetType(Integer))
        Tubi.Columns.Add("Descrizione", GetType(String))
        Tubi.Columns.Add("Diametro", GetType(String))
        Dim Numeriche = {"P_Estrazione", "Temp", "%", "P_Min", "P_Max"}.
            Concat(Enumerable.Range(1, 10).SelectMany(Function(i) {"Collaudo_P" & i, "Collaudo_T" & i})).
            Concat({"Tolleranza_P", "Tolleranza_N"}).
            Concat(Enumerable.Range(1, 5).SelectMany(Function(i) {"Estrazione_P" & i, "Estrazione_T" & i})).
            Concat({"DeltaPo", "DeltaP1", "DeltAp2", "realDIAMETRO", "Coefficente", "CoeffEstraz"})
        For Each Nome In Numeriche
            Tubi.Columns.Add(Nome, GetType(Double))
        Next
    End Sub
End Class

Namespace Ricette_TubiDataSetTableAdapters
    ''' <summary>
    ''' Legge e salva la tabella Tubi via ODBC; la stringa di connessione è in Setting.ini [Database], dove
    ''' |DataDirectory| sta per la cartella del programma.
    ''' </summary>
    Public Class TubiTableAdapter
        Inherits ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
        Private ReadOnly Adapter As OdbcDataAdapter

        Public Sub New()
            Dim Connessione As New OdbcConnection(Api_ini.IniRead(Cartella + "\Setting.ini", "Database", "ConnectionString", "", False).Replace("|DataDirectory|", Cartella))
            Adapter = New OdbcDataAdapter("SELECT * FROM Tubi ORDER BY ID", Connessione)
            ' Il comando costruisce INSERT, UPDATE e DELETE con parametri; le virgolette servono per la colonna "%".
            Dim Comandi As New OdbcCommandBuilder(Adapter) With {.QuotePrefix = """", .QuoteSuffix = """", .ConflictOption = ConflictOption.OverwriteChanges}
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return Adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Adapter.Update(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' Salva in un solo passo le modifiche del dataset; la sola tabella è Tubi.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property TubiTableAdapter As TubiTableAdapter
        Public Property UpdateOrder As UpdateOrderOption

        Public Function UpdateAll(ByVal dataSet As Ricette_TubiDataSet) As Integer
            Return TubiTableAdapter.Update(dataSet.Tubi)
        End Function
    End Class
End Namespace
