' Stand-in for the MSComctlLib slider ActiveX control (AxMSComctlLib.AxSlider): a TrackBar whose
' Max is its Maximum, with the OcxState the designer sets.
Imports System.Windows.Forms

Namespace AxMSComctlLib
    Public Class AxSlider
        Inherits TrackBar

        Public Property OcxState As AxHost.State

        Public Property Max As Integer
            Get
                Return Maximum
            End Get
            Set(ByVal value As Integer)
                Maximum = value
            End Set
        End Property
    End Class
End Namespace
