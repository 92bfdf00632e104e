<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class WideOpen
  Inherits System.Windows.Forms.Form

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer


  Friend WithEvents pbXiio As System.Windows.Forms.PictureBox

  Friend WithEvents pbCenterFrog As System.Windows.Forms.PictureBox
  Friend WithEvents pbCalc As System.Windows.Forms.PictureBox
  Friend WithEvents pbSonicBooster As System.Windows.Forms.PictureBox
  Friend WithEvents speech As Plymouth.Joan
  Friend WithEvents pbTheFun As System.Windows.Forms.PictureBox
  Friend WithEvents TmrLinesColor As System.Windows.Forms.Timer
  Friend WithEvents chkJavaOnOff As System.Windows.Forms.CheckBox
  Friend WithEvents chkAdsOnOff As System.Windows.Forms.CheckBox
  Friend WithEvents pbVolMute As System.Windows.Forms.PictureBox
  Friend WithEvents pbCookies As System.Windows.Forms.PictureBox

  Private ReadOnly volume As New Volume
  Private updating As Boolean = False

  ''' <summary>
  ''' Starts as (0,0) until it is first assigned.
  ''' </summary>
  Dim lastMousePos As Point

  ''' <summary>
  ''' Both times start at construction, so any elapsed-time check counts from form creation until
  ''' they are first updated.
  ''' </summary>
  Dim lastCaption As Date = DateTime.Now
  Dim lastMouseMove As Date = DateTime.Now
  Dim captionShown As Boolean = True 'start with showing the header (if Normal mode)

  ''' <summary>
  ''' A snapshot of the primary screen taken when the form is built; it does not follow later
  ''' resolution or monitor changes.
  ''' </summary>
  Private ReadOnly _screenBounds As Rectangle = Screen.PrimaryScreen.Bounds
  ''' <summary>
  ''' Stays 0 until assigned, so any layout that uses it before then gets a zero-height header.
  ''' </summary>
  Dim headerHeight As Integer

  ''' <summary>
  ''' Every WithEvents control is Nothing until InitializeComponent runs, so any code in this
  ''' constructor that uses controls must come after it.
  ''' </summary>
  Public Sub New()
    InitializeComponent()
  End Sub

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    ' The Finally makes the base form dispose even if disposing the components throws.
    Try
      ' When disposing is False the call comes from the finalizer, and managed components must not
      ' be touched there.
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

End Class
