<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. From the finalizer it is False, and
        ' managed objects may already have been finalized, so components is touched only in the
        ' True case. components stays Nothing when no container-owned component was added, hence
        ' the Nothing check.
        If disposing AndAlso components IsNot Nothing Then
            ' This releases only what is registered in the components container. Child controls
            ' are released by the base call below.
            components.Dispose()
        End If
        ' This must run on both the disposing and finalizer paths, so it sits outside the If. It
        ' destroys the window handle and disposes every control in the form's Controls collection.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LiveS3Pan As System.Windows.Forms.Panel
    Friend WithEvents LiveLapsPan As System.Windows.Forms.Panel
    Friend WithEvents LiveMphPan As System.Windows.Forms.Panel
    Friend WithEvents QDriverPan As System.Windows.Forms.Panel
    Friend WithEvents QCurPan As System.Windows.Forms.Panel
    Friend WithEvents QGapTxtPan As System.Windows.Forms.Panel
    Friend WithEvents IntermPan As System.Windows.Forms.Panel
    Friend WithEvents QDriverPolePan As System.Windows.Forms.Panel
    Friend WithEvents QTimePolePan As System.Windows.Forms.Panel
    Friend WithEvents SpeedCuPan As System.Windows.Forms.Panel
    Friend WithEvents SpeedToPan As System.Windows.Forms.Panel
End Class
