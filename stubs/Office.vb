' Stands in for Outlook and its Office tools runtime, the host that loads the add-in.
Namespace Global.Microsoft.Office.Interop.Outlook
    Public Class Explorer
    End Class
    Public Class Inspector
    End Class
End Namespace

Namespace Global.Microsoft.Office.Tools.Ribbon
    Public Class OfficeRibbon
        ''' <summary>
        ''' Context is a public field that any caller can set here, whereas in the Office tools
        ''' runtime a ribbon's Context is a read-only property that the host fills in.
        ''' </summary>
        Public Context As Object
    End Class
    Public Class RibbonReadOnlyCollection
        Inherits List(Of OfficeRibbon)
        Protected Function GetRibbonContextCollection(Of T As {RibbonReadOnlyCollection, New})(contextWindow As Object) As T
            Dim result As New T
            result.AddRange(FindAll(Function(ribbon) ribbon.Context Is contextWindow))
            Return result
        End Function
    End Class
End Namespace

Namespace Global.Microsoft.Office.Tools.Outlook
    Public Interface IFormRegion
    End Interface
    Public Class FormRegionControl
        Implements IFormRegion
    End Class
    Public Class FormRegionReadOnlyCollection
        Inherits List(Of IFormRegion)
        Public Sub New()
        End Sub
        Public Sub New(list As IList(Of IFormRegion))
            MyBase.New(list)
        End Sub
    End Class
    Public Class OutlookAddIn
        Public ReadOnly FormRegions As New Dictionary(Of IFormRegion, Object)
        Public Function GetFormRegions(Of T As {FormRegionReadOnlyCollection, New})(window As Object) As T
            Dim result As New T
            result.AddRange(From shown In FormRegions Where shown.Value Is window Select shown.Key)
            Return result
        End Function
    End Class
End Namespace
