<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent runs, so any code
    ''' touching them must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is Nothing when the designer added no components, and it is released
            ' only on an explicit Dispose, never from the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is always disposed, even if disposing the
            ' components container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form

    ''' <summary>
    ''' VB array bounds are upper indexes, so this command frame holds 23 bytes (0 to 22) and the
    ''' data request frame below holds 14 bytes (0 to 13), all zero until written.
    ''' </summary>
    Dim readerOptionsPageCommandFrame(22) As Byte
    Dim readerOptionsPageDataRequestFrame(13) As Byte

End Class
