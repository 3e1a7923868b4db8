' Declares, as one part of the Form1 window class, the controls, timers and file dialogs the
' window holds, and closes the companion Form3 window when Form1 closes. Each field is declared
' WithEvents, so event handlers in any part of the class can attach to it through Handles clauses.
' The fields are Friend, so other code in the same project can read and change these controls
' directly.
Imports System.IO.Ports
Imports System.Threading
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents makes Visual Basic wrap each field in a property, so assigning a different
    ''' control moves any Handles-bound handlers to the new one; each field stays Nothing until the
    ''' form's setup code creates and assigns its control.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents header As System.Windows.Forms.TextBox
    Friend WithEvents footer As System.Windows.Forms.TextBox
    Friend WithEvents Q As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread through the message loop, so a Tick
    ''' handler may touch these controls without Invoke, but a slow handler freezes the window; the
    ''' same holds for Timer2 to Timer5.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lvlnmbr As System.Windows.Forms.TextBox
    Friend WithEvents totlvl As System.Windows.Forms.TextBox
    Friend WithEvents flicker As System.Windows.Forms.TextBox
    Friend WithEvents dirt As System.Windows.Forms.TextBox
    Friend WithEvents icons As System.Windows.Forms.TextBox
    Friend WithEvents subclose As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' slot1 through slot10 are ten separate fields, not an array, so code that walks them has to
    ''' name each one.
    ''' </summary>
    Friend WithEvents slot1 As System.Windows.Forms.TextBox
    Friend WithEvents levelnumA As System.Windows.Forms.TextBox
    Friend WithEvents levelnumB As System.Windows.Forms.TextBox
    Friend WithEvents slot2 As System.Windows.Forms.TextBox
    Friend WithEvents slot3 As System.Windows.Forms.TextBox
    Friend WithEvents slot4 As System.Windows.Forms.TextBox
    Friend WithEvents slot5 As System.Windows.Forms.TextBox
    Friend WithEvents slot6 As System.Windows.Forms.TextBox
    Friend WithEvents slot7 As System.Windows.Forms.TextBox
    Friend WithEvents slot8 As System.Windows.Forms.TextBox
    Friend WithEvents slot9 As System.Windows.Forms.TextBox
    Friend WithEvents slot10 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The two save dialogs are separate objects, so each keeps its own filter, title and last
    ''' chosen file name between uses.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs as the main window closes, so the companion window does not stay open after it.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Form3 here names the default instance Visual Basic keeps for that form class, so this
        ' reaches the window shown through that instance rather than a new one; FormClosing runs
        ' before Form1 is destroyed, so the companion closes first.
        Form3.Close()
    End Sub
End Class
