' Declares the main form's control fields as one part of a designer-generated partial class: combo
' boxes paired with dragonGL labels for galvo, PMT, shutter and laser sources, a connection-method
' combo box, and a button, timer and two text boxes for querying digital inputs. Every control
' field is WithEvents, so methods in any part of the class can attach to its events with Handles
' clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboUncagingGalvoXSource As System.Windows.Forms.ComboBox
    Friend WithEvents lblUncagingGalvoYSource As dragonGL.dragonGL
    Friend WithEvents lblUncagingGalvoXSource As dragonGL.dragonGL
    Friend WithEvents cboImagingGalvoYSource As System.Windows.Forms.ComboBox
    Friend WithEvents cboImagingGalvoXSource As System.Windows.Forms.ComboBox
    Friend WithEvents lblImagingGalvoYSource As dragonGL.dragonGL
    Friend WithEvents lblImagingGalvoXSource As dragonGL.dragonGL
    Friend WithEvents cboPMT0Source As System.Windows.Forms.ComboBox
    Friend WithEvents lblPMT0Source As dragonGL.dragonGL
    Friend WithEvents cboPMT3Source As System.Windows.Forms.ComboBox
    Friend WithEvents lblPMT3Source As dragonGL.dragonGL
    Friend WithEvents cboPMT2Source As System.Windows.Forms.ComboBox
    Friend WithEvents lblPMT2Source As dragonGL.dragonGL
    Friend WithEvents cboPMT1Source As System.Windows.Forms.ComboBox
    Friend WithEvents lblPMT1Source As dragonGL.dragonGL
    Friend WithEvents cboShutter2Source As System.Windows.Forms.ComboBox
    Friend WithEvents lblShutter2Source As dragonGL.dragonGL
    Friend WithEvents cboShutter1Source As System.Windows.Forms.ComboBox
    Friend WithEvents cboShutter0Source As System.Windows.Forms.ComboBox
    Friend WithEvents lblShutter1Source As dragonGL.dragonGL
    Friend WithEvents lblShutter0Source As dragonGL.dragonGL
    Friend WithEvents cboLaserSource As System.Windows.Forms.ComboBox
    Friend WithEvents lblLaserSource As dragonGL.dragonGL
    Friend WithEvents cboConnectionMethod As System.Windows.Forms.ComboBox
    Friend WithEvents btnQueryDigitalInputs As dragonGB.dragonGB
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can read and update these
    ''' controls directly without marshalling.
    ''' </summary>
    Friend WithEvents tmrQueryDigitalInputs As System.Windows.Forms.Timer
    ''' <summary>
    ''' A TextBox holds only text, so any frequency or count taken from these must be parsed first.
    ''' </summary>
    Friend WithEvents txtQueryDigitalInputsFrequency As System.Windows.Forms.TextBox
    Friend WithEvents txtQueryDigitalInputsCount As System.Windows.Forms.TextBox

End Class
