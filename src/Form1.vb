' Holds the fields and disposal for a Windows Forms window whose menu is built from the many
' ToolStripMenuItem fields declared below. Two PictureBox instances, img and img2, are created
' with each form instance and stored at class level, so every method of the partial class shares
' the same two objects. The constructor runs the field initializers first and then
' InitializeComponent. The Dispose override frees the designer component container before handing
' off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'neue Bilder anlegen
    Dim img As New PictureBox                     '"img" kann von allen Sub's erreicht werden
    ''' <summary>
    ''' Like img, this is created once per form when the field initializers run. That happens after
    ''' the implicit base constructor call and before InitializeComponent, so both picture boxes
    ''' already exist when the controls are built.
    ''' </summary>
    Dim img2 As New PictureBox

    ''' <summary>
    ''' Because there is no explicit MyBase.New call, Visual Basic inserts one at the top of this
    ''' constructor and runs the field initializers right after it. That order is why img and img2
    ''' are already set by the time InitializeComponent executes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws, so
        ' the form's own cleanup is never skipped.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects must not be touched. The components field is never assigned in this code, so
            ' it stays Nothing unless another part sets it, and the IsNot Nothing test guards that
            ' case.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container also disposes every component that was added to it, in
                ' one call.
                components.Dispose()
            End If
        Finally
            ' The base Form.Dispose releases the window handle and the child controls, so it has
            ' to come last, after the container is cleaned up.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each menu item is declared WithEvents, so methods with Handles clauses can bind to its
    ''' events. Assigning a new object to one of these fields moves those handlers from the old item
    ''' to the new one automatically.
    ''' </summary>
    Friend WithEvents FleischereiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteinmetzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabakwarenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RumbrennereiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetreidemühleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WassermühleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BäckereiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WerkzeugschmiedeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErzschmelzeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchwertschmiedeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebereiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchneidereiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KanonengiessereiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoldschmiedeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MusketenbauerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PalisadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HolztorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HolzwachturmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MauerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WachturmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StadttorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BurgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrosseBurgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FestungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeldwegToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HolzbrückeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PflasterstrasseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteinbrückeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Platz1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Platz2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Platz3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZierbaumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteinbruchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErzmineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoldmineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiefeErzmineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NahrungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HandelsUBedarfsgüterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BergwerkeUWeiterverabeitungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiversesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreierHändlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaterialrechnerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TippsTricksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForderungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Seite1 through Seite5 follow the same WithEvents pattern as the other menu items. Any one of
    ''' them can be assigned without affecting the others.
    ''' </summary>
    Friend WithEvents Seite1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Seite2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PiratenschiffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Seite3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Seite4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Seite5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
