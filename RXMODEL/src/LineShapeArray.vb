Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.PowerPacks

''' <summary>
''' Control array of LineShape members (TRENDSv.TREND_PEN), fetched by index as arrayName(3).
''' </summary>
Public Class LineShapeArray
    Inherits Microsoft.VisualBasic.Compatibility.VB6.BaseControlArray

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyBase.New(Container)
    End Sub

    ''' <summary>
    ''' EditorBrowsable hides SetIndex from IntelliSense; it records o under Index in the base
    ''' array, which Item later looks up.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub SetIndex(ByVal o As LineShape, ByVal Index As Short)
        BaseSetIndex(o, Index)
    End Sub

    Public Overloads Default ReadOnly Property Item(ByVal Index As Short) As LineShape
        Get
            ' CType casts the base class's untyped result to LineShape.
            Item = CType(BaseGetItem(Index), LineShape)
        End Get
    End Property

    Protected Overrides Function GetControlInstanceType() As System.Type
        ' Tells the base control array that its members are LineShape controls.
        Return GetType(LineShape)
    End Function
End Class
