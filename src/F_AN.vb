' Holds the designer-declared controls and data-access fields of a Windows form. The controls are
' a date navigator and a calendar control, groups of simple buttons, three chart controls each
' followed by an image button, and four grid controls each followed by a grid view. The three
' Oracle data-access fields at the end are visible to every member of the class, so all code here
' that loads or saves through them shares one adapter and one dataset.
Imports System.Data.OleDb
Imports MetroFramework
Imports Oracle.ManagedDataAccess.Client
Imports Oracle.ManagedDataAccess.Types
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.Utils


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_AN
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because every control is Friend WithEvents, Handles clauses follow the field. Assigning a
    ''' new control to a field detaches its handlers from the old control and attaches them to the
    ''' new one.
    ''' </summary>
    Friend WithEvents DateNavigator3 As DevExpress.XtraScheduler.DateNavigator
    Friend WithEvents Label19 As Label
    Friend WithEvents GroupControl23 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BT_Charger4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_Export4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_imprimer4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_annuler4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SeparatorControl4 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents Label20 As Label
    Friend WithEvents GroupControl24 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label17 As Label
    Friend WithEvents Label22 As Label
    ''' <summary>
    ''' This panel holds a set of buttons and reports clicks through its own event, so there is no
    ''' separate field for each of its buttons.
    ''' </summary>
    Friend WithEvents BT_iD As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents Label23 As Label
    Friend WithEvents TB_ID4 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents GroupControl25 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BT_Charger3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_Export3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_imprimer3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_annuler3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Button1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BT_MAIL1 As ns1.BunifuImageButton
    Friend WithEvents CH_CONGE As DevExpress.XtraCharts.ChartControl
    Friend WithEvents GroupControl20 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BT_MAIL2 As ns1.BunifuImageButton
    Friend WithEvents CH_AN As DevExpress.XtraCharts.ChartControl
    Friend WithEvents GroupControl21 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BT_MAIL3 As ns1.BunifuImageButton
    Friend WithEvents CH_AB As DevExpress.XtraCharts.ChartControl
    Friend WithEvents Label16 As Label
    Friend WithEvents CH_DATE As DevExpress.XtraEditors.Controls.CalendarControl
    ''' <summary>
    ''' A GridView shows rows only after it is registered as a view of its GridControl, and these
    ''' declarations alone do not do that.
    ''' </summary>
    Friend WithEvents DG_AN As DevExpress.XtraGrid.GridControl
    Friend WithEvents DG_AN_G As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DG_AN2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DG_AN2_G As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DG_AN3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DG_AN3_G As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DG_AN4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DG_AN4_G As DevExpress.XtraGrid.Views.Grid.GridView

    ''' <summary>
    ''' At class level, Dim makes these fields Private, unlike the Friend controls above. They are
    ''' Nothing until assigned.
    ''' </summary>
    Dim da As OracleDataAdapter
    ''' <summary>
    ''' An OracleCommandBuilder derives insert, update and delete commands from the select command
    ''' of the adapter it is bound to. An Update through da therefore needs cb bound to it unless
    ''' those commands are set by hand.
    ''' </summary>
    Dim cb As OracleCommandBuilder
    ''' <summary>
    ''' Edits to this in-memory DataSet reach the database only when an adapter's Update is called.
    ''' </summary>
    Dim ds As DataSet
End Class
