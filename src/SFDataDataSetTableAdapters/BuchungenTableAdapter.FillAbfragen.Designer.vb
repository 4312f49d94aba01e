Namespace SFDataDataSetTableAdapters
    
    Partial Public Class BuchungenTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Fill, True)> _
         Public Overloads Overridable Function Fill(ByVal dataTable As SFDataDataSet.BuchungenDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.[Select], True)> _
         Public Overloads Overridable Function GetData() As SFDataDataSet.BuchungenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As SFDataDataSet.BuchungenDataTable = New SFDataDataSet.BuchungenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Fill, False)> _
         Public Overloads Overridable Function FillByDatumOffenDebi(ByVal dataTable As SFDataDataSet.BuchungenDataTable, ByVal DruckDatum As Global.System.Nullable(Of Date), ByVal DruckDatum1 As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (DruckDatum.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DruckDatum.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DruckDatum1.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DruckDatum1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.[Select], False)> _
         Public Overloads Overridable Function GetDataBy4(ByVal DruckDatum As Global.System.Nullable(Of Date), ByVal DruckDatum1 As Global.System.Nullable(Of Date)) As SFDataDataSet.BuchungenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (DruckDatum.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DruckDatum.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DruckDatum1.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DruckDatum1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As SFDataDataSet.BuchungenDataTable = New SFDataDataSet.BuchungenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Fill, False)> _
         Public Overloads Overridable Function FillByKnrRechnung(ByVal dataTable As SFDataDataSet.BuchungenDataTable, ByVal KundenNr As Global.System.Nullable(Of Integer), ByVal Vorgangsnummer As Global.System.Nullable(Of Short)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (KundenNr.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(KundenNr.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Vorgangsnummer.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Vorgangsnummer.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.[Select], False)> _
         Public Overloads Overridable Function GetDataBy17(ByVal KundenNr As Global.System.Nullable(Of Integer), ByVal Vorgangsnummer As Global.System.Nullable(Of Short)) As SFDataDataSet.BuchungenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (KundenNr.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(KundenNr.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Vorgangsnummer.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Vorgangsnummer.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As SFDataDataSet.BuchungenDataTable = New SFDataDataSet.BuchungenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Fill, False)> _
         Public Overloads Overridable Function FillByOPsEinDebi(ByVal dataTable As SFDataDataSet.BuchungenDataTable, ByVal KundenNr As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (KundenNr.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(KundenNr.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.[Select], False)> _
         Public Overloads Overridable Function GetDataBy16(ByVal KundenNr As Global.System.Nullable(Of Integer)) As SFDataDataSet.BuchungenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (KundenNr.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(KundenNr.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As SFDataDataSet.BuchungenDataTable = New SFDataDataSet.BuchungenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Fill, False)> _
         Public Overloads Overridable Function FillByOPsOffen(ByVal dataTable As SFDataDataSet.BuchungenDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.[Select], False)> _
         Public Overloads Overridable Function GetDataBy6() As SFDataDataSet.BuchungenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Dim dataTable As SFDataDataSet.BuchungenDataTable = New SFDataDataSet.BuchungenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Fill, False)> _
         Public Overloads Overridable Function FillByVorgArtNr(ByVal dataTable As SFDataDataSet.BuchungenDataTable, ByVal Vorgangsart As String, ByVal Vorgangsnummer As Global.System.Nullable(Of Short)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (Vorgangsart Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Vorgangsart,String)
            End If
            If (Vorgangsnummer.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Vorgangsnummer.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.[Select], False)> _
         Public Overloads Overridable Function GetDataBy11(ByVal Vorgangsart As String, ByVal Vorgangsnummer As Global.System.Nullable(Of Short)) As SFDataDataSet.BuchungenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (Vorgangsart Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Vorgangsart,String)
            End If
            If (Vorgangsnummer.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Vorgangsnummer.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As SFDataDataSet.BuchungenDataTable = New SFDataDataSet.BuchungenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Fill, False)> _
         Public Overloads Overridable Function FillByVorgArtNrBebucht(ByVal dataTable As SFDataDataSet.BuchungenDataTable, ByVal Vorgangsart As String, ByVal Vorgangsnummer As Global.System.Nullable(Of Short)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (Vorgangsart Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Vorgangsart,String)
            End If
            If (Vorgangsnummer.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Vorgangsnummer.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.[Select], False)> _
         Public Overloads Overridable Function GetDataBy3(ByVal Vorgangsart As String, ByVal Vorgangsnummer As Global.System.Nullable(Of Short)) As SFDataDataSet.BuchungenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (Vorgangsart Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Vorgangsart,String)
            End If
            If (Vorgangsnummer.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Vorgangsnummer.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As SFDataDataSet.BuchungenDataTable = New SFDataDataSet.BuchungenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Fill, False)> _
         Public Overloads Overridable Function FillEinOPnachID(ByVal dataTable As SFDataDataSet.BuchungenDataTable, ByVal ID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ID,Integer)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.[Select], False)> _
         Public Overloads Overridable Function GetDataBy13(ByVal ID As Integer) As SFDataDataSet.BuchungenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ID,Integer)
            Dim dataTable As SFDataDataSet.BuchungenDataTable = New SFDataDataSet.BuchungenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Fill, False)> _
         Public Overloads Overridable Function FillOPsOffenNachMS(ByVal dataTable As SFDataDataSet.BuchungenDataTable, ByVal Mahnstufe As Global.System.Nullable(Of Short)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (Mahnstufe.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Mahnstufe.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.[Select], False)> _
         Public Overloads Overridable Function GetDataBy15(ByVal Mahnstufe As Global.System.Nullable(Of Short)) As SFDataDataSet.BuchungenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (Mahnstufe.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Mahnstufe.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As SFDataDataSet.BuchungenDataTable = New SFDataDataSet.BuchungenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
         Public Overloads Overridable Function Update(ByVal dataTable As SFDataDataSet.BuchungenDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
         Public Overloads Overridable Function Update(ByVal dataSet As SFDataDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Buchungen")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
         Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
         Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace
