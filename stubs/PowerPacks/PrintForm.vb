' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm (Visual Basic Power Packs), which
' is not to be had here. A printer is a device: this component only keeps the settings the designer
' gives it (the form, document name, print action, file name and printer settings).
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName() As String
        Public Property Form() As Form
        Public Property PrintAction() As PrintAction
        Public Property PrintFileName() As String
        Public Property PrinterSettings() As PrinterSettings
    End Class

End Namespace
