<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDice1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This must match one of the colour menu choices, here Snot, because it is the colour in
    ''' effect before the player picks one.
    ''' </summary>
    Dim strDiceColor As String = "snot" 'Set default Dice Color to snot
    ''' <summary>
    ''' Zero means no quantity has been picked yet. Keep this within 0 to 40, because only forty
    ''' dice boxes exist to show the results.
    ''' </summary>
    Dim intDiceQty As Integer = 0 'Set default to 0: This is the number of dice to be rolled/animated

    ''' <summary>
    ''' One Random is kept for the life of the form because new Random instances made in quick
    ''' succession on .NET Framework share a time-based seed and would roll the same numbers. Reuse
    ''' this field for every die rather than creating one per roll.
    ''' </summary>
    Dim RandomClass As New Random 'Random class used for instantiation
    Dim intRandomNumber As Integer = 0

    ''' <summary>
    ''' InitializeComponent has to run before anything reads the controls declared below, since
    ''' until then they are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is still disposed even if disposing the component
        ' container throws.
        Try
            ' Components are only released on an explicit Dispose. When disposing is False, the
            ' call comes from finalization and other managed objects must not be touched. The
            ' container can also be Nothing if no component needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cbx2 As System.Windows.Forms.CheckBox
    Friend WithEvents lbl2 As System.Windows.Forms.Label

End Class
