Option Strict Off
Option Explicit On

Partial Public Class AveBusDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qReportLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableqReportLog As qReportLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqReportLog = CType(Me.Table,qReportLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LogMessaggi_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.LogMessaggi_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LogMessaggi_ID' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.LogMessaggi_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Messaggio() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.MessaggioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Messaggio' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.MessaggioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Send() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.SendColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Send' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.SendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Dest() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.DestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dest' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.DestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SendAdd() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.SendAddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SendAdd' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.SendAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DestAdd() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.DestAddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DestAdd' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.DestAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Type' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AVECode() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.AVECodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AVECode' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.AVECodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndirizzoCh() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.IndirizzoChColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndirizzoCh' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.IndirizzoChColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FunzioneCh() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.FunzioneChColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FunzioneCh' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.FunzioneChColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Param1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.Param1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Param1' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.Param1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Param2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.Param2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Param2' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.Param2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Param3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.Param3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Param3' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.Param3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Param4() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.Param4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Param4' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.Param4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Param5() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.Param5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Param5' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.Param5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Param6() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.Param6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Param6' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.Param6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PannID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.PannIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PannID' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.PannIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDPann() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.IDPannColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDPann' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.IDPannColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConfPannelli_NrFunzioni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.ConfPannelli_NrFunzioniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConfPannelli_NrFunzioni' nella tabella 'qReportLog' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.ConfPannelli_NrFunzioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConfPannelli_NrParametri() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.ConfPannelli_NrParametriColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConfPannelli_NrParametri' nella tabella 'qReportLog' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.ConfPannelli_NrParametriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NrCanali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.NrCanaliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NrCanali' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.NrCanaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoPannHex() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.TipoPannHexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPannHex' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.TipoPannHexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodAVEBusHex() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.CodAVEBusHexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodAVEBusHex' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.CodAVEBusHexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodAVEBusDec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.CodAVEBusDecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodAVEBusDec' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.CodAVEBusDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParVersion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.ParVersionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ParVersion' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.ParVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoDescL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.TipoDescL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoDescL1' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.TipoDescL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoDescL2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.TipoDescL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoDescL2' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.TipoDescL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoDescL3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.TipoDescL3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoDescL3' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.TipoDescL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimiteIndirizzo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.LimiteIndirizzoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LimiteIndirizzo' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.LimiteIndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pannelli_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.Pannelli_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pannelli_ID' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.Pannelli_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PannelloL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.PannelloL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PannelloL1' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.PannelloL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PannelloL2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.PannelloL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PannelloL2' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.PannelloL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PannelloL3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.PannelloL3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PannelloL3' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.PannelloL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodiceAVE() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.CodiceAVEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceAVE' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.CodiceAVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Immagine() As String
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.ImmagineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Immagine' nella tabella 'qReportLog' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.ImmagineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pannelli_NrFunzioni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqReportLog.Pannelli_NrFunzioniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pannelli_NrFunzioni' nella tabella 'qReportLog' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqReportLog.Pannelli_NrFunzioniColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
