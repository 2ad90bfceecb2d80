Imports System.IO
Imports VALLATO.SupportTypes
Imports GarnoBex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDiscover
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    'Stringhe da passare alle form dati generali e configurazione

    ''' <summary>
    ''' InitializeComponent must run first, because every control field stays Nothing until it
    ''' assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only when disposing is True; from the finalizer path
            ' they are left alone, and the Nothing check covers a form with no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
