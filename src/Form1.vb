Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    ''' <summary>
    ''' Runs InitializeComponent first because every control field below is a reference field that
    ''' holds Nothing until something assigns it. Any code that reads these fields, including
    ''' handlers bound through Handles clauses, must not run before this call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace this control, not just
    ''' Form1. Replacing it from outside still goes through the WithEvents property, so handlers
    ''' follow the new instance.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Fields from here to TabPage2 form one indexed group. It has four lbl4b PictureBoxes, four t
    ''' TextBoxes, four lst4b ListBoxes and seven TextBox1 to TextBox7 boxes, so keep suffixes
    ''' matched when adding or renaming members.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox1 through TextBox7 are declared out of numeric order; the declaration order has no
    ''' effect on layout or tab order, which come from each control's own properties.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' lbl4b4 down to lbl4b1 are PictureBox controls despite the lbl prefix, so they expose Image
    ''' and SizeMode rather than a label's text behaviour. Go by the declared type, not the prefix,
    ''' when writing code against them.
    ''' </summary>
    Friend WithEvents lbl4b4 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl4b3 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl4b2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl4b1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' t4 to t1 are ordinary TextBoxes whose Text is always a String, so any numeric use needs an
    ''' explicit conversion that can fail on empty or non-numeric input.
    ''' </summary>
    Friend WithEvents t4 As System.Windows.Forms.TextBox
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lable As System.Windows.Forms.Label
    ''' <summary>
    ''' lst4b1 to lst4b4 are ListBoxes; their entries live in each box's Items collection, and
    ''' SelectedIndex is -1 when nothing is selected.
    ''' </summary>
    Friend WithEvents lst4b4 As System.Windows.Forms.ListBox
    Friend WithEvents lst4b3 As System.Windows.Forms.ListBox
    Friend WithEvents lst4b2 As System.Windows.Forms.ListBox
    Friend WithEvents lst4b1 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The second group widens to five: lbl5b1 to lbl5b5 PictureBoxes, lst5b1 to lst5b5 ListBoxes
    ''' and t11 to t55 TextBoxes, with the doubled digit as the index.
    ''' </summary>
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents t55 As System.Windows.Forms.TextBox
    Friend WithEvents lbl5b5 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl5b4 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl5b3 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl5b2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl5b1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox11 through TextBox77 mirror TextBox1 through TextBox7 of the first group, again seven
    ''' boxes, named by repeating the digit twice.
    ''' </summary>
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents t44 As System.Windows.Forms.TextBox
    Friend WithEvents t33 As System.Windows.Forms.TextBox
    Friend WithEvents t22 As System.Windows.Forms.TextBox
    Friend WithEvents t11 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lst5b4 As System.Windows.Forms.ListBox
    Friend WithEvents lst5b3 As System.Windows.Forms.ListBox
    Friend WithEvents lst5b5 As System.Windows.Forms.ListBox
    Friend WithEvents lst5b2 As System.Windows.Forms.ListBox
    Friend WithEvents lst5b1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' PictureBox1, PictureBox2 and PictureBox3 carry no group suffix and are each declared at the
    ''' end of one of the three groups.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The third group has six lbl6b PictureBoxes and six lst6b ListBoxes but only five t
    ''' TextBoxes, t111 to t555, plus seven TextBox111 to TextBox777 boxes with the digit tripled.
    ''' </summary>
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox777 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox666 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents t555 As System.Windows.Forms.TextBox
    Friend WithEvents t444 As System.Windows.Forms.TextBox
    Friend WithEvents t333 As System.Windows.Forms.TextBox
    Friend WithEvents t222 As System.Windows.Forms.TextBox
    Friend WithEvents t111 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox555 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox444 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox333 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox222 As System.Windows.Forms.TextBox
    Friend WithEvents lbl6b5 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl6b4 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl6b3 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl6b2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' lbl6b6 is declared between lbl6b2 and lbl6b1, so code that walks these fields by position
    ''' rather than by name would not see them in index order.
    ''' </summary>
    Friend WithEvents lbl6b6 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl6b1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lst6b5 As System.Windows.Forms.ListBox
    Friend WithEvents lst6b4 As System.Windows.Forms.ListBox
    Friend WithEvents lst6b6 As System.Windows.Forms.ListBox
    Friend WithEvents lst6b3 As System.Windows.Forms.ListBox
    Friend WithEvents lst6b2 As System.Windows.Forms.ListBox
    Friend WithEvents lst6b1 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' MainMenu1 uses the MainMenu and MenuItem classes rather than MenuStrip and
    ''' ToolStripMenuItem. A MainMenu appears only once assigned to the form's Menu property, and
    ''' its items raise Click for handlers to bind to.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' WithEvents lets Handles clauses attach; reassigning the field moves handlers over.
    ''' </summary>
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem

#End Region

End Class
