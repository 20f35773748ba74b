Imports System.Data.OleDb
Imports System.Math
''' <summary>
''' Builds two in-memory tables when constructed. TabellaRaccordi is filled with fixed rows of years
''' and link coefficients. TabellaIndiciRaccordati gets columns only. Setting AnnoIniziale or
''' AnnoFinale calls CalcolaIndici, which returns True.
''' </summary>
Public Class ClsIndiciIstat
    Friend TabellaIndiciIstat As DataTable
    Friend TabellaRaccordi As New DataTable
    Friend TabellaIndiciRaccordati As New DataTable
    Private _AnnoIniziale As Int32
    ''' <summary>
    ''' Declared Single while the AnnoFinale property is Integer, so values are widened on set and
    ''' converted back on read.
    ''' </summary>
    Private _AnnoFinale As Single

    ''' <summary>
    ''' The tables are created before CaricaCoefficenti, because NewRow and the named Item writes
    ''' there need the columns to exist already.
    ''' </summary>
    Sub New()
        CreaTabellaIndiciRaccordati()
        CreaTabellaRaccordi()
        CaricaCoefficenti()
    End Sub

    Public Property AnnoIniziale() As Integer
        Get
            Return _AnnoIniziale
        End Get
        Set(ByVal Value As Integer)
            _AnnoIniziale = Value
            ' Every assignment reruns CalcolaIndici, even when the value is unchanged.
            CalcolaIndici()
        End Set
    End Property

    Public Property AnnoFinale() As Integer
        Get
            Return _AnnoFinale
        End Get
        Set(ByVal Value As Integer)
            _AnnoFinale = Value
            CalcolaIndici()
        End Set
    End Property

    Private Sub CreaTabellaRaccordi()
        Try
            With TabellaRaccordi
                'Creo le colonne:
                Dim Colonna As DataColumn = New DataColumn("AnnoBase")
                ' Typing the column makes the DataTable convert or reject values assigned to it.
                Colonna.DataType = System.Type.GetType("System.Int32")
                .Columns.Add(Colonna)

                Dim Colonna1 As DataColumn = New DataColumn("AnnoIniziale")
                Colonna1.DataType = System.Type.GetType("System.Int32")
                .Columns.Add(Colonna1)

                Dim Colonna2 = New DataColumn("CoefficienteRaccordo")
                Colonna2.DataType = System.Type.GetType("System.Single")
                .Columns.Add(Colonna2)
            End With
        Catch ex As Exception
            ' Errors go to MostraErrore and are not rethrown, so the constructor continues even if
            ' some columns were not added.
            MostraErrore(ex, "Creazione tabella", "")
        End Try


    End Sub

    Private Sub CreaTabellaIndiciRaccordati()
        Try
            With TabellaIndiciRaccordati
                'Creo le colonne:
                Dim Colonna As DataColumn = New DataColumn("AnnoBase")
                Colonna.DataType = System.Type.GetType("System.Int32")
                .Columns.Add(Colonna)

                Dim Colonna1 As DataColumn = New DataColumn("IndiceIstat")
                Colonna1.DataType = System.Type.GetType("System.Single")
                .Columns.Add(Colonna1)

                Dim Colonna2 As DataColumn = New DataColumn("IndiceRaccordato")
                Colonna2.DataType = System.Type.GetType("System.Single")
                .Columns.Add(Colonna2)
            End With
        Catch ex As Exception
            MostraErrore(ex, "Creazione tabella", "")
        End Try


    End Sub

    Private Sub CaricaCoefficenti()
        ' These are three parallel arrays read at the same index. The array named AnnoIniziale
        ' fills the column AnnoBase, and AnnoBase fills AnnoIniziale. For example, index 0 gives a
        ' row with AnnoBase 1966, AnnoIniziale 1961 and coefficient 1.274.
        Dim AnnoIniziale As Integer() = {1966, 1970, 1976, 1980, 1985, 1989, 1992, 1995, 2010, 2015}
        Dim AnnoBase As Integer() = {1961, 1966, 1970, 1976, 1980, 1985, 1989, 1992, 1995, 2010}
        Dim Coefente As Single() = {1.274, 1.116, 1.996, 1.862, 1.907, 1.242, 1.189, 1.141, 1.373, 1.07}
        Dim i As Integer
        Dim R As DataRow
        ' The bound comes from the first array only; all three hold ten items, so every index is
        ' valid.
        For i = 0 To AnnoIniziale.Count - 1
            R = TabellaRaccordi.NewRow
            With R
                .Item("AnnoBase") = AnnoIniziale(i)
                .Item("AnnoIniziale") = AnnoBase(i)
                .Item("CoefficienteRaccordo") = Coefente(i)
            End With
            TabellaRaccordi.Rows.Add(R)
        Next
    End Sub

    ''' <summary>
    ''' Both property setters call this after storing their value.
    ''' </summary>
    Friend Function CalcolaIndici() As Boolean
        Return True
    End Function
End Class
