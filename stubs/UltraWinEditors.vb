' Stand-in for the control library's editors: a check editor and a text editor built on
' Windows Forms' CheckBox and TextBox.
Namespace Infragistics.Win.UltraWinEditors

    Public Class UltraCheckEditor
        Inherits CheckBox
        Implements ISupportInitialize

        ''' <summary>
        ''' Raised whenever CheckedValue changes; an OnPropertyChanged binding listens for it.
        ''' </summary>
        Public Event CheckedValueChanged As EventHandler

        ''' <summary>
        ''' The bindable value: True or False, and DBNull (or Nothing) shown as indeterminate.
        ''' </summary>
        <Bindable(True)> _
        Public Property CheckedValue As Object
            Get
                If Me.CheckState = CheckState.Indeterminate Then
                    Return DBNull.Value
                End If
                Return Me.Checked
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse value Is DBNull.Value Then
                    Me.CheckState = CheckState.Indeterminate
                ElseIf CBool(value) Then
                    Me.CheckState = CheckState.Checked
                Else
                    Me.CheckState = CheckState.Unchecked
                End If
            End Set
        End Property

        Protected Overrides Sub OnCheckStateChanged(ByVal e As EventArgs)
            MyBase.OnCheckStateChanged(e)
            RaiseEvent CheckedValueChanged(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize

        ''' <summary>
        ''' Raised whenever the text changes.
        ''' </summary>
        Public Event ValueChanged As EventHandler

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
