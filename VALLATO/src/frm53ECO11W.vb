' Partial Windows Forms class that holds only public state: a data table, six Boolean flags and a
' private counter.
Imports VALLATO.CPformatFunction
Imports VALLATO.cProgSicura


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm53ECO11W
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Stays Nothing until assigned elsewhere.
    ''' </summary>
    Public my53ECO11WDb As DataTable
    ''' <summary>
    ''' All six flags start False.
    ''' </summary>
    Public iotEconomizerAdrProgramAckWaitingFlag As Boolean
    Public iotEconomizerNominalPowerAckWaitingFlag As Boolean
    Public iotEconomizerAdrInfoDataResponsWaitingFlag As Boolean
    Public iotEconomizerNominalPowerDataResponsWaitingFlag As Boolean
    Public iotEconomizerAutoconsumoInfoDataResponsWaitingFlag As Boolean
    Public iotEconomizerAutoconsumoProgramAckWaitingFlag As Boolean


    ''' <summary>
    ''' Dim at class level makes this private; it starts at zero.
    ''' </summary>
    Dim timeoutCounter As Integer


End Class
