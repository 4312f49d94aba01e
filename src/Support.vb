' Partial Public Class Support is a form that, on loading, asks Form1 for a count and, if it is
' positive, reads a serial number into the shared DNG_SerNr and shows it in TextBox1. It then
' loads every table of its SFDataDataSet through the matching table adapter. The serial number is
' read before the tables are filled, and a failed read does not stop the filling. Because
' DNG_SerNr and DataIn are Shared, other code can reach them through the class name without a form
' instance.
Partial Public Class Support
    Inherits System.Windows.Forms.Form

    Structure DNGINFO
        Public DNG_Cnt As Int32

    End Structure

    ''' <summary>
    ''' DNG_Port and DNG_Nr are passed to Form1.Dongle_ReadSerNr, and nothing in this class assigns
    ''' them before that call, so they hold zero there on a fresh form.
    ''' </summary>
    Dim DNG_Port, DNG_Count As Integer
    Dim DNG_Nr As Integer

    ''' <summary>
    ''' Shared, so it keeps the value from the most recent load across all Support instances. A
    ''' negative value is treated as a failed read.
    ''' </summary>
    Public Shared DNG_SerNr As Long
    ''' <summary>
    ''' Visual Basic array bounds are inclusive, so this holds 257 elements, indices 0 through 256.
    ''' </summary>
    Public Shared DataIn(256) As Integer

    ''' <summary>
    ''' Each adapter below fills the DataTable of the same name in this DataSet during Support_Load.
    ''' </summary>
    Friend WithEvents SFDataDataSet As SimpleFakt.SFDataDataSet
    Friend WithEvents VorgaengeTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.VorgaengeTableAdapter
    Friend WithEvents ActiveUserTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.ActiveUserTableAdapter
    Friend WithEvents AnsprechpartnerKundeTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.AnsprechpartnerKundeTableAdapter
    Friend WithEvents ArtikelTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.ArtikelTableAdapter
    Friend WithEvents BankenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.BankenTableAdapter
    Friend WithEvents BenutzerTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.BenutzerTableAdapter
    Friend WithEvents BuchungenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.BuchungenTableAdapter
    Friend WithEvents FirmaTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter
    Friend WithEvents HistorieTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.HistorieTableAdapter
    Friend WithEvents KundenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.KundenTableAdapter
    Friend WithEvents LinksTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.LinksTableAdapter
    Friend WithEvents MEinheitenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.MEinheitenTableAdapter
    Friend WithEvents NetLocksTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.NetLocksTableAdapter
    Friend WithEvents PrintConfigTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.PrintConfigTableAdapter
    Friend WithEvents SperrKZTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.SperrKZTableAdapter
    Friend WithEvents SteuerSaetzeTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.SteuerSaetzeTableAdapter
    Friend WithEvents TextbausteineTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.TextbausteineTableAdapter
    Friend WithEvents VorgangsPositionenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.VorgangsPositionenTableAdapter
    Friend WithEvents VorgPosTempTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.VorgPosTempTableAdapter
    Friend WithEvents VorgTempTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.VorgTempTableAdapter
    Friend WithEvents ZahlartenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.ZahlartenTableAdapter
    Friend WithEvents ZahlungsbedingungenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.ZahlungsbedingungenTableAdapter

    Private Sub Support_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The serial number is read only when this count is above zero. With zero or a negative
        ' count, TextBox1 is left unchanged and no message appears.
        DNG_Count = Form1.Dongle_Count(85)

        If DNG_Count > 0 Then
            DNG_SerNr = Form1.Dongle_ReadSerNr(4226830, DNG_Nr, DNG_Port)
            ' A negative result shows an error box and leaves TextBox1 unchanged. Zero and
            ' positive results count as valid.
            If (DNG_SerNr < 0) Then
                MsgBox("Fehler beim Lesen der Serien-Nummer!")
            Else
                ' The number is converted to text and given a trailing line break, so 12345
                ' becomes "12345" followed by CR LF. Assigning to Text replaces any earlier
                ' content.
                TextBox1.Text = DNG_SerNr & vbCrLf
            End If
        End If

        ' These fills run whatever the serial-number outcome was. There is no error handler, so an
        ' exception from any Fill stops the fills after it, and Vorgaenge, the last one, is then
        ' never loaded.
        Me.ZahlungsbedingungenTableAdapter.Fill(Me.SFDataDataSet.Zahlungsbedingungen)
        Me.ZahlartenTableAdapter.Fill(Me.SFDataDataSet.Zahlarten)
        Me.VorgTempTableAdapter.Fill(Me.SFDataDataSet.VorgTemp)
        Me.VorgPosTempTableAdapter.Fill(Me.SFDataDataSet.VorgPosTemp)
        Me.VorgangsPositionenTableAdapter.Fill(Me.SFDataDataSet.VorgangsPositionen)
        Me.TextbausteineTableAdapter.Fill(Me.SFDataDataSet.Textbausteine)
        Me.SteuerSaetzeTableAdapter.Fill(Me.SFDataDataSet.SteuerSaetze)
        Me.SperrKZTableAdapter.Fill(Me.SFDataDataSet.SperrKZ)
        Me.PrintConfigTableAdapter.Fill(Me.SFDataDataSet.PrintConfig)
        Me.NetLocksTableAdapter.Fill(Me.SFDataDataSet.NetLocks)
        Me.MEinheitenTableAdapter.Fill(Me.SFDataDataSet.MEinheiten)
        Me.LinksTableAdapter.Fill(Me.SFDataDataSet.Links)
        Me.KundenTableAdapter.Fill(Me.SFDataDataSet.Kunden)
        Me.HistorieTableAdapter.Fill(Me.SFDataDataSet.Historie)
        Me.FirmaTableAdapter.Fill(Me.SFDataDataSet.Firma)
        Me.BuchungenTableAdapter.Fill(Me.SFDataDataSet.Buchungen)
        Me.BenutzerTableAdapter.Fill(Me.SFDataDataSet.Benutzer)
        Me.BankenTableAdapter.Fill(Me.SFDataDataSet.Banken)
        Me.ArtikelTableAdapter.Fill(Me.SFDataDataSet.Artikel)
        Me.AnsprechpartnerKundeTableAdapter.Fill(Me.SFDataDataSet.AnsprechpartnerKunde)
        Me.ActiveUserTableAdapter.Fill(Me.SFDataDataSet.ActiveUser)
        Me.VorgaengeTableAdapter.Fill(Me.SFDataDataSet.Vorgaenge)
    End Sub

End Class
