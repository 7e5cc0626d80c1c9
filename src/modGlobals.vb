''' <summary>
''' The program's globals, shared by frmMain and its dialogs.
''' </summary>
Module modGlobals
    ' The inputs of the calculation being edited; frmMain creates it on load.
    Public gcInput As clsInput
    ' Key of the root node in frmMain.TreeView1 whose curve frmEditArray edits.
    Public gsNodeName As String
    ' A snapshot request's value from frmAddSnapShot or frmEditSnapShot, and whether it is a T
    ' (else a U in percent).
    Public gdblAddSnapShot As Double
    Public gbAddSnapShotIsT As Boolean
    ' Tells frmEditSnapShot which value is being changed.
    Public gsMessage As String
    ' Time units and factor for charting, set by frmTimeFactor.
    Public gsChartTimeUnits As String = "none"
    Public gdblTimeFactor As Double = 1
    ' The assembly's title; it names the settings that frmTimeFactor saves.
    Public gsTitleAttr As Reflection.AssemblyTitleAttribute = _
        CType(Attribute.GetCustomAttribute(Reflection.Assembly.GetExecutingAssembly(), GetType(Reflection.AssemblyTitleAttribute)), Reflection.AssemblyTitleAttribute)
End Module
