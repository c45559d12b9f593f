' A Windows Forms dialog with a check box and a label, plus per-form fields for dice color,
' quantity and a random number.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDice2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cbx2 As System.Windows.Forms.CheckBox
    Friend WithEvents lbl2 As System.Windows.Forms.Label

    Dim strDiceColor As String = "snot"
    Dim intDiceQty As Integer = 0
    ''' <summary>
    ''' Creating one generator per form means successive draws come from one sequence instead of a
    ''' new seed each time.
    ''' </summary>
    Dim RandomClass As New System.Random
    Dim intRandomNumber As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base dispose run even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
