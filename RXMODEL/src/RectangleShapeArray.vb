Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.PowerPacks

''' <summary>
''' Control array of RectangleShape members (deaer_L_CTRL.Shape3), fetched by index as arrayName(3).
''' </summary>
Public Class RectangleShapeArray
    Inherits Microsoft.VisualBasic.Compatibility.VB6.BaseControlArray

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyBase.New(Container)
    End Sub

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub SetIndex(ByVal o As RectangleShape, ByVal Index As Short)
        ' Registers the shape with the base array under this index, so a later Item(Index) lookup
        ' returns it.
        BaseSetIndex(o, Index)
    End Sub

    Public Overloads Default ReadOnly Property Item(ByVal Index As Short) As RectangleShape
        Get
            ' The base lookup returns an untyped control, so it is cast back to RectangleShape
            ' here.
            Item = CType(BaseGetItem(Index), RectangleShape)
        End Get
    End Property

    Protected Overrides Function GetControlInstanceType() As System.Type
        ' Tells the base control array which control type its members are.
        Return GetType(RectangleShape)
    End Function
End Class
