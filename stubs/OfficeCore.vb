' Stand-in for the ribbon types of the Office core type library, with a plain control and ribbon
' that a host hands to the add-in's callbacks. Office itself is not rebuilt here.
Namespace Microsoft.Office.Core

    Public Interface IRibbonExtensibility
        Function GetCustomUI(ByVal RibbonID As String) As String
    End Interface

    Public Interface IRibbonControl
        ReadOnly Property Id As String
    End Interface

    Public Interface IRibbonUI
        Sub Invalidate()
    End Interface

    ''' <summary>
    ''' The control a host passes to a callback: the id the markup gives it.
    ''' </summary>
    Public Class RibbonControl
        Implements IRibbonControl

        Private ReadOnly controlId As String

        Public Sub New(ByVal id As String)
            controlId = id
        End Sub

        Public ReadOnly Property Id As String Implements IRibbonControl.Id
            Get
                Return controlId
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The ribbon a host passes to onLoad. It counts how often the add-in invalidated it, so the
    ''' host knows to ask the callbacks again.
    ''' </summary>
    Public Class RibbonUI
        Implements IRibbonUI

        Public InvalidateCount As Integer

        Public Sub Invalidate() Implements IRibbonUI.Invalidate
            InvalidateCount += 1
        End Sub
    End Class

End Namespace
