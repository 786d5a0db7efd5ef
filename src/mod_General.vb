' Generates Visual Basic source text that wraps chosen members of a control type found by
' reflection. For each chosen property it writes a property that forwards Get and Set to the
' control. For each chosen event it writes a Public Event plus a private handler that re-raises
' it. The two public functions pick members by name and join the text from the private builders.
' Every generated member name is the control name followed by the member name.
Imports System.Reflection
Imports System.Text
Module mod_General


#Region "PrivateFunctions"

    Private Function GetPropertyDeclaration(ByVal Prop As PropertyInfo, ByVal ControlName As String) As String

        Dim PropGet As MethodInfo = Prop.GetGetMethod()

        ' Parameters come from the getter when there is one, otherwise from the index parameters.
        ' A plain property yields an empty list, which later renders as " (  )".
        Dim p() As ParameterInfo = If(PropGet Is Nothing, Prop.GetIndexParameters(), PropGet.GetParameters())

        Dim PropName As String = ControlName & Prop.Name
        Dim PropType As String = Prop.PropertyType.ToString


        ' Converts reflection type names to VB syntax, so "System.Int32[]" becomes
        ' "System.Int32()", a generic "List`1[System.Int32]" becomes "List(Of System.Int32)"
        ' and a nested "Outer+Inner" becomes "Outer.Inner".
        PropType = PropType.Replace("[]", "()")
        PropType = Text.RegularExpressions.Regex.Replace(PropType, "`\d+\[", "(Of ").Replace("["c, "("c).Replace("]"c, ")"c)
        PropType = PropType.Replace("+"c, "."c)
        ' Out parameters become ByRef. Parameter types keep their raw reflection names, without
        ' the VB conversion applied to PropType.
        Dim Params() As String = (From prm In p Select If(prm.IsOut, "ByRef", "Byval") & " " & prm.Name & " As " & prm.ParameterType.ToString).ToArray
        Dim ParamListStr As String = " ( " & String.Join(" , ", Params) & " )"

        Dim Title As String = PropName & ParamListStr & " As " & PropType

        Dim sb As New StringBuilder("")
        sb.Append("Public ")
        ' A property with no setter is marked ReadOnly, and one with no getter is marked
        ' WriteOnly.
        sb.Append(If(Prop.CanWrite, "", "ReadOnly "))
        sb.Append(If(Prop.CanRead, "", "WriteOnly "))
        sb.AppendLine("Property " & Title)

        Dim Getter As String = ""
        Dim Setter As String = ""

        If Prop.CanRead Then
            ' With ControlName "Button1" and property Text, this produces a Get block returning
            ' Button1.Text inside the generated property Button1Text.
            Getter = String.Format("{0}Get{3}{0}{0}Return {1}.{2}{3}{0}End Get", vbTab, ControlName, Prop.Name, vbNewLine)
        End If

        If Prop.CanWrite Then
            Setter = vbTab & "Set ( Value As " & PropType & " )"
            Setter &= String.Format("{3}{0}{0}{1}.{2} = Value{3}{0}End Set", vbTab, ControlName, Prop.Name, vbNewLine)
        End If

        ' If the Getter or Setter is empty, a blank line is still left in its place.
        sb.AppendFormat("{1}{0}{2}{0}End Property", vbNewLine, Getter, Setter)

        Return sb.ToString

    End Function


    Private Function GetEventDeclaration(ByVal eve As EventInfo, ByVal ControlName As String) As String

        Dim HandlerType As Type = eve.EventHandlerType

        ' The event signature is read from the delegate's Invoke method, so an EventHandler event
        ' yields the parameters sender and e.
        Dim InvokeMethod As MethodInfo = HandlerType.GetMethod("Invoke")
        Dim p() As ParameterInfo = InvokeMethod.GetParameters

        Dim ParamListStr As String
        Dim ParamList() As String
        Dim ParamDeclListStr As String
        Dim ItemName As String
        Dim EveName As String = ControlName & eve.Name
        Dim ParamDeclList() As String
        Dim s As String
        Dim RaiseEventLine As String

        ParamList = (From Prm In p Select Prm.Name).ToArray
        ParamListStr = " ( " & String.Join(" , ", ParamList) & " )"
        ParamDeclList = (From Prm In p Select Prm.Name & " As " & Prm.ParameterType.ToString).ToArray
        ParamDeclListStr = " ( " & String.Join(" , ", ParamDeclList) & " )"
        ItemName = String.Format("{0}{1}{2}", ControlName, eve.Name, ParamDeclListStr)
        RaiseEventLine = vbTab & "RaiseEvent " & EveName & ParamListStr

        s = "Public Event " & ItemName & vbNewLine
        ' The handler name is m_ plus ItemName, including its parameter declarations. The Handles
        ' clause only compiles where ControlName is a WithEvents variable.
        s &= String.Format("Private Sub m_{0} Handles {1}.{2}{4}{3}{4}End Sub{4}", ItemName, ControlName, eve.Name, RaiseEventLine, vbNewLine)
        Return s

    End Function

#End Region

#Region "PublicFunctions"

    Public Function GenerateEventsDeclarations(ByVal ControlType As Type, ByVal ControlName As String, ByVal EventsNames As IEnumerable(Of String)) As String
        Dim sb As New StringBuilder("")
        ' Names that match no event are skipped silently. Output follows GetEvents order, not the
        ' order of EventsNames, and string matching is case-sensitive.
        For Each eve As EventInfo In From Ev As EventInfo In ControlType.GetEvents Where EventsNames.Contains(Ev.Name) Select Ev
            sb.AppendLine(GetEventDeclaration(eve, ControlName))
        Next
        Return sb.ToString
    End Function

    Public Function GeneratePropertiesDeclarations(ByVal ControlType As Type, ByVal ControlName As String, ByVal PropertiesName As IEnumerable(Of String)) As String
        Dim sb As New StringBuilder("")
        ' Like events, unmatched property names are skipped, and the order comes from
        ' GetProperties.
        For Each Prop As PropertyInfo In From Pr As PropertyInfo In ControlType.GetProperties Where PropertiesName.Contains(Pr.Name) Select Pr
            sb.AppendLine(GetPropertyDeclaration(Prop, ControlName))
        Next
        Return sb.ToString
    End Function

#End Region

End Module
