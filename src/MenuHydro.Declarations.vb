Partial Public Class MenuHydro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed As Object, so drawing calls need it cast to Font.
    ''' </summary>
    Public printFont As Object = New System.Drawing.Font("Arial", 11, System.Drawing.FontStyle.Bold)
    Public Compteur As Integer = 1 'Sélectionne le rugo entré à utiliser
    Dim LblRugo1 As String = "Coefficient de Manning-Strkicler :"
    Dim LblRugo2 As String = "Coefficient de BAZIN (<2.00) :"
    Dim LblRugo3 As String = "Coeff de Rugosité (Colebrook de 0 à 3 mm) :"
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this document's print events.
    ''' </summary>
    Private WithEvents docToPrint As New System.Drawing.Printing.PrintDocument

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        ' Runs even when components is Nothing, so the form itself is still released.
        MyBase.Dispose(disposing)
    End Sub

End Class
