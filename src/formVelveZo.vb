' Declares part of a form class that the DesignerGenerated attribute marks as maintained by the
' Windows Forms designer. This part holds only fields: a component container, menu items, toolbar
' buttons and separators, and two private fields. The controls are declared WithEvents, so event
' handlers elsewhere in the class can attach to them with Handles clauses. Because the class is
' Partial, every other part of the same class shares these fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormVelveZo
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly. WithEvents rewires
    ''' Handles-bound handlers automatically whenever a field is assigned, so renaming a field
    ''' breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents ObrotyZbiorczoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObrotyZbiorczoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObrotyZbiorczoToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZestawienieObrotówSaldIBilansuOtwarciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrukturaNaleznosciIZobowiazanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaportyLokalneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZmienOkresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WwwedeklaracjegovplToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlgorytmyDekretowaniaZProgramuWinSrtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PoleceniaKsiegowaniaToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KsiegiInwentarzoweToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WzorceKsiegowanToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeklaracjeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Wersja2013ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZestawienieZłychDługówToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Wersja20132ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WyeksportowanePrzelewyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Wersja2011ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefinicjeObliczeńToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZnacznikiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' This Integer field is zero until some code assigns it.
    ''' </summary>
    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' Dim at class level makes this field Private. It holds a FormWebBrowser reference that stays
    ''' Nothing until assigned, so any code using it must first create it or check it against
    ''' Nothing.
    ''' </summary>
    Dim oFormInstrukcjaObsługi As FormWebBrowser

End Class
