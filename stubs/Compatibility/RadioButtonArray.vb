' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray, from the Visual Basic 6
' compatibility library, which is not to be had here. It keeps a VB6 control array of radio
' buttons, with only what 020_Project1's frmVintage and its designer use: the array is made in
' the form's component container, each button is given its index, and a button is read back by
' its index.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Friend Class RadioButtonArray
        Inherits System.ComponentModel.Component

        Private ReadOnly m_Buttons As New System.Collections.Generic.Dictionary(Of Short, System.Windows.Forms.RadioButton)

        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal Button As System.Windows.Forms.RadioButton, ByVal Index As Short)
            m_Buttons(Index) = Button
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As System.Windows.Forms.RadioButton
            Get
                Return m_Buttons(Index)
            End Get
        End Property
    End Class
End Namespace
