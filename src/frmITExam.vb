' Declares the widgets and state of a Krypton-styled form: four radio buttons with four matching
' labels, assorted labels and buttons, three palettes, two timers and several table layouts, plus
' two DateTime fields and two DataTables. Every Friend field is declared WithEvents, so methods of
' this class can bind to its events with Handles clauses. Dispose releases the components
' container first and then hands off to the base form's own cleanup.
Imports ComponentFactory.Krypton.Toolkit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmITExam


  Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
  ''' <summary>
  ''' Holds components registered with this container, so that Dispose can release them together
  ''' when the form goes away.
  ''' </summary>
  Private components As System.ComponentModel.IContainer
  Friend WithEvents KryptonPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
  Friend WithEvents KryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnSaveAnswer As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' The four radio buttons sit in one parent, so checking one of them unchecks the others and
    ''' only one answer can be selected at a time.
    ''' </summary>
    Friend WithEvents radQ1 As System.Windows.Forms.RadioButton
  Friend WithEvents radQ2 As System.Windows.Forms.RadioButton
  Friend WithEvents radQ3 As System.Windows.Forms.RadioButton
  Friend WithEvents radQ4 As System.Windows.Forms.RadioButton
  Friend WithEvents lblAtext As System.Windows.Forms.Label
  Friend WithEvents lblBtext As System.Windows.Forms.Label
  Friend WithEvents lblCtext As System.Windows.Forms.Label
  Friend WithEvents lblDtext As System.Windows.Forms.Label
    Friend WithEvents lblQuestion As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblQuestionNo As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents picFlag As System.Windows.Forms.PictureBox
  Friend WithEvents TableLayoutButtons As System.Windows.Forms.TableLayoutPanel
  ''' <summary>
  ''' Three palettes are declared side by side. Assigning one of them to a Krypton control switches
  ''' that control's whole look at once.
  ''' </summary>
  Friend WithEvents PaletteUnaswerd As ComponentFactory.Krypton.Toolkit.KryptonPalette
    Friend WithEvents btnNextQuestion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblTimeH As System.Windows.Forms.Label
    Friend WithEvents lblCanNameH As System.Windows.Forms.Label
    Friend WithEvents btnFinishExam As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblQuestionText As System.Windows.Forms.Label
    Friend WithEvents PaletteAnswered As ComponentFactory.Krypton.Toolkit.KryptonPalette
    Friend WithEvents PaletteFlag As ComponentFactory.Krypton.Toolkit.KryptonPalette
    Friend WithEvents lblCanName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Both timers raise Tick on the UI thread, so their handlers can update labels directly
    ''' without marshalling.
    ''' </summary>
    Friend WithEvents tmrWarning As System.Windows.Forms.Timer
    Friend WithEvents timExamTimer As System.Windows.Forms.Timer
    Friend WithEvents lblFlags As System.Windows.Forms.Label
    Friend WithEvents lblAnswered As System.Windows.Forms.Label
    Friend WithEvents lblUnanswered As System.Windows.Forms.Label
    Friend WithEvents TableLayoutMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnFlag As KryptonButton
    Friend WithEvents lblErrors As KryptonLabel
    Friend WithEvents TableLayoutInfo As TableLayoutPanel
    Friend WithEvents TableLayoutCopyrights As TableLayoutPanel
    Friend WithEvents lblCopyrights As Label
    Friend WithEvents TableLayoutLegend As TableLayoutPanel
    ''' <summary>
    ''' These start at the DateTime default value until code assigns them.
    ''' </summary>
    Private DatDuration As DateTime
    Private datInitial As DateTime
    ''' <summary>
    ''' This stays Nothing until it is assigned, so code that reads rows from it before that would
    ''' throw.
    ''' </summary>
    Private tblQuestions As DataTable
    ''' <summary>
    ''' Because this is Public, any code holding the form can read or replace this table. It is
    ''' Nothing until assigned.
    ''' </summary>
    Public tblCandidateAnswers As DataTable


    ''' <summary>
    ''' This makes the debugger step over Dispose instead of stopping inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, and managed objects must not
        ' be touched. components is Nothing if nothing was ever registered in it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base form always releases its window handle.
        MyBase.Dispose(disposing)
    End Sub

End Class
