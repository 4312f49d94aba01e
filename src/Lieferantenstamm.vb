' Holds the field state of a Windows Forms form: four picture boxes, two Boolean flags, string and
' FileInfo fields grouped for document handling, address strings and a grid index.
Imports System.IO
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Lieferantenstamm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Clip3 As System.Windows.Forms.PictureBox
    Friend WithEvents Clip5 As System.Windows.Forms.PictureBox
    Friend WithEvents Clip6 As System.Windows.Forms.PictureBox
    Friend WithEvents Clip7 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Both flags start as False until assigned.
    ''' </summary>
    Dim LieferantneuGeclickt As Boolean
    Dim LieferantCopy As Boolean


#Region "Dokumentenmanagement"
    Dim Verzeichnis As String
    Dim FileName As String
    ''' <summary>
    ''' Stays Nothing until assigned.
    ''' </summary>
    Dim FileInform As System.IO.FileInfo
    Dim FileXtention As String
#End Region

    Dim Vorgangsart As String
    Dim Strasse As String
    Dim FirmaStrasse As String
    Dim Ort As String
    Dim FirmaOrt As String

    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Dim Gridindex As Integer

End Class
