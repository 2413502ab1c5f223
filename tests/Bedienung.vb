Imports System.Reflection

' The windows share My.Forms' default instances and My.Settings, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Raises a control's protected On... methods, as a user's click, key press or key release would.
''' </summary>
Module Bedienung

    Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    Sub ClickOn(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Puts the text into the box and releases a key, as typing it would.</summary>
    Sub TypeInto(ByVal box As Control, ByVal text As String)
        box.Text = text
        Raise(box, "OnKeyUp", New KeyEventArgs(Keys.None))
    End Sub

    ''' <summary>True when the box's KeyPress filter lets the character through.</summary>
    Function Passes(ByVal box As Control, ByVal ch As Char) As Boolean
        Dim e As New KeyPressEventArgs(ch)
        Raise(box, "OnKeyPress", e)
        Return Not e.Handled
    End Function

    Function Opened() As Einstellung
        Dim f As New Einstellung()
        f.Show()
        Return f
    End Function
End Module
