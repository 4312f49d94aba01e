' Form that holds public and private Boolean and String state fields, all starting False or empty,
' builds its controls through InitializeComponent when constructed, and frees its component
' container on disposal.
Partial Public Class Positionserfassung
    Inherits System.Windows.Forms.Form

    'Erforderlich für den Windows Form-Designer

    Public VorgangModusneu As Boolean = False
    Public KommeVonPosErf As Boolean = False
    Public KommeVonPosErfMitNeuArt As Boolean = False
    Public ArtikelNrPosErf As String = ""
    Private PositionModusNeu As Boolean = False
    Private PosInsertMode As Boolean = False
    Private NurMail As Boolean = False
    Private LöschPos As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the components throws.
        Try
            ' Components are disposed only on an explicit Dispose call, and components may be
            ' Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
