' Stand-in for FastReport.EnvironmentSettings and the settings objects that the form designers
' set on it (designer, preview, report and e-mail settings), with their enumerations. The
' stand-in keeps the values; its preview, printing and editor do not read them.
Imports System.ComponentModel

Namespace Global.FastReport

    Public Class EnvironmentSettings
        Inherits Component

        Public Property DesignerSettings As New Global.FastReport.Design.DesignerSettings
        Public Property EmailSettings As New Global.FastReport.Export.Email.EmailSettings
        Public Property PreviewSettings As New PreviewSettings
        Public Property ReportSettings As New ReportSettings
        Public Property UIStyle As Global.FastReport.Utils.UIStyle
        Public Property UseOffice2007Form As Boolean = True
    End Class

    Public Class PreviewSettings
        Public Property AllowPrintToFile As Boolean = True
        Public Property Buttons As PreviewButtons = PreviewButtons.All
        Public Property Icon As Icon
        Public Property ShowInTaskbar As Boolean
        Public Property Text As String = ""
    End Class

    Public Class ReportSettings
        Public Property DefaultLanguage As Language
        Public Property ShowPerformance As Boolean
    End Class

    <Flags>
    Public Enum PreviewButtons
        Print = 1
        Save = 2
        Email = 4
        Find = 8
        Zoom = 16
        PageSetup = 32
        Navigator = 64
        Close = 128
        All = 255
    End Enum

    ''' <summary>
    ''' FastReport's Language also has a CSharp member, which is missing here, so an unset
    ''' DefaultLanguage holds 0, which names no member.
    ''' </summary>
    Public Enum Language
        Vb = 1
    End Enum

End Namespace

Namespace Global.FastReport.Utils

    Public Enum UIStyle
        Office2007Blue
        Office2007Silver
    End Enum

End Namespace

Namespace Global.FastReport.Design

    Public Class DesignerSettings
        Public Property ApplicationConnection As System.Data.Common.DbConnection
        Public Property DefaultFont As Font
        Public Property Icon As Icon
        Public Property Restrictions As New DesignerRestrictions
        Public Property Text As String = ""
    End Class

    ''' <summary>
    ''' Empty here; FastReport's version carries switches that bar designer actions such as saving a
    ''' report.
    ''' </summary>
    Public Class DesignerRestrictions
    End Class

End Namespace

Namespace Global.FastReport.Export.Email

    Public Class EmailSettings
        Public Property Address As String = ""
        Public Property EnableSSL As Boolean
        Public Property Host As String = ""
        Public Property MessageTemplate As String = ""
        Public Property Name As String = ""
        Public Property Password As String = ""
        Public Property UseMAPI As Boolean
        Public Property UserName As String = ""
    End Class

End Namespace
