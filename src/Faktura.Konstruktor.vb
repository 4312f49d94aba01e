' Builds the form's controls, then registers the form with CheckStateBindung and the hidden lock
' grid with NeueZeile; disposal releases the designer components before the base form.
Partial Public Class Faktura
    Inherits System.Windows.Forms.Form

    Public VArtZiel As String = ""
    Public VArtQuelle As String = ""
    Dim ModusNeu As Boolean = False
    Dim ModusFortführen As Boolean = False
    Dim ReportGedruckt As Boolean = False
    Dim VArtIel As String = ""

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so the controls being registered already exist.
        CheckStateBindung.Anmelden(Me)
        ' Positionserfassung reads the other PC's name from the current row of the hidden lock grid.
        NeueZeile.Anmelden(NetLocksDataGridView)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is disposed even if releasing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
