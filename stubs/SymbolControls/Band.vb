' Stand-in for the vendor's symbol-control library: a band of a StandardControl, and the collection
' that ties each band to the control it repaints.
Imports System.Windows.Forms

Namespace SymbolFactoryNetEngine
    <Serializable()> Public Class Band
        Private discrete As Boolean
        <NonSerialized()> Friend Owner As Control

        Public Property DiscreteValue As Boolean
            Get
                Return discrete
            End Get
            Set(value As Boolean)
                discrete = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class
End Namespace

Namespace SymbolFactoryDotNet
    Public Class BandCollection
        Inherits System.Collections.ObjectModel.Collection(Of SymbolFactoryNetEngine.Band)

        Private ReadOnly owner As Control

        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As SymbolFactoryNetEngine.Band)
            item.Owner = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub
    End Class
End Namespace
