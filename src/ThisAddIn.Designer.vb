Option Strict Off
Option Explicit On

<System.Diagnostics.DebuggerNonUserCode(), _
 System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
Friend NotInheritable Class ThisRibbonCollection
    Inherits Microsoft.Office.Tools.Ribbon.RibbonReadOnlyCollection
    
    Friend Default ReadOnly Property Item(inspector As Global.Microsoft.Office.Interop.Outlook.Inspector) As ThisRibbonCollection
        Get
            Return Me.GetRibbonContextCollection(Of ThisRibbonCollection)(inspector)
        End Get
    End Property
    
    Friend Default ReadOnly Property Item(explorer As Global.Microsoft.Office.Interop.Outlook.Explorer) As ThisRibbonCollection
        Get
            Return Me.GetRibbonContextCollection(Of ThisRibbonCollection)(explorer)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerNonUserCode()>  _
Friend NotInheritable Class ThisFormRegionCollection
    Inherits Microsoft.Office.Tools.Outlook.FormRegionReadOnlyCollection
    
    Public Sub New(list As Global.System.Collections.Generic.IList(Of Global.Microsoft.Office.Tools.Outlook.IFormRegion))
        MyBase.New(list)
    End Sub
    
    Friend Default ReadOnly Property Item(explorer As Global.Microsoft.Office.Interop.Outlook.Explorer) As WindowFormRegionCollection
        Get
            Return Globals.SendToKBDesk.GetFormRegions(Of WindowFormRegionCollection)(explorer)
        End Get
    End Property
    
    Friend Default ReadOnly Property Item(inspector As Global.Microsoft.Office.Interop.Outlook.Inspector) As WindowFormRegionCollection
        Get
            Return Globals.SendToKBDesk.GetFormRegions(Of WindowFormRegionCollection)(inspector)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerNonUserCode()>  _
Friend NotInheritable Class WindowFormRegionCollection
    Inherits Microsoft.Office.Tools.Outlook.FormRegionReadOnlyCollection
    
End Class

<System.Diagnostics.DebuggerNonUserCode()>  _
Public NotInheritable Class SendToKBDesk
    Inherits Microsoft.Office.Tools.Outlook.OutlookAddIn
    
    Public Sub New()
        Globals.SendToKBDesk = Me
    End Sub
End Class

<System.Diagnostics.DebuggerNonUserCode()>  _
Friend NotInheritable Class Globals
    Friend Shared SendToKBDesk As SendToKBDesk
    
    Friend Shared ReadOnly Ribbons As New ThisRibbonCollection
    
    Friend Shared ReadOnly Property FormRegions As ThisFormRegionCollection
        Get
            Return New ThisFormRegionCollection(SendToKBDesk.FormRegions.Keys.ToList())
        End Get
    End Property
End Class
