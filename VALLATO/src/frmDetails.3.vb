Imports VALLATO.Hardware
Imports VALLATO.Software
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer


    'variabile che evita l'esecuzione del codice di abilitazione tasto programma off a seguito di modifiche dello stato di tutti i tasti 

    '442ABT2xx

    'ECOR16AW

    'ABC3S

    'ABRTATCF

    'ABRL4

End Class
