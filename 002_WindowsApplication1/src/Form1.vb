Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these fields' events; removing it from
    ''' a field stops any such handler from compiling.
    ''' </summary>
    Friend WithEvents txtR As System.Windows.Forms.TextBox
    Friend WithEvents txtPixelColor As System.Windows.Forms.TextBox
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents cmdUndo As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' These dialogs are components rather than controls, but WithEvents still lets their events be
    ''' handled the same way.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents chkSelectionMode As System.Windows.Forms.CheckBox
    Friend WithEvents chkMovementMode As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOriginal As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
#End Region

End Class
