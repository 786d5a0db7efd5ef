''' <summary>
''' Checks the exact text the declaration generators write for members of a given type under a given
''' prefix. Names the type lacks are dropped without error. Events become a re-raised Public Event
''' plus a handler. Properties get a getter and, only when writable, a setter. Generic types are
''' spelled in VB syntax.
''' </summary>
Public Class GenerationTests

    <Fact>
    Public Sub Events_ReRaisedFromTheControl_NamesTheTypeLacksSkipped()
        Dim Code As String = GenerateEventsDeclarations(GetType(Button), "btn", {"Click", "NoSuchEvent"})

        ' Only Click appears because NoSuchEvent is skipped, and each event block ends with vbCrLf
        ' plus Environment.NewLine, which leaves a blank line after it.
        Assert.Equal("Public Event btnClick ( sender As System.Object , e As System.EventArgs )" & vbCrLf &
                     "Private Sub m_btnClick ( sender As System.Object , e As System.EventArgs ) Handles btn.Click" & vbCrLf &
                     vbTab & "RaiseEvent btnClick ( sender , e )" & vbCrLf &
                     "End Sub" & vbCrLf & Environment.NewLine, Code)
    End Sub

    <Fact>
    Public Sub ReadWriteProperty_GetsGetterAndSetter()
        Dim Code As String = GeneratePropertiesDeclarations(GetType(Button), "btn", {"Text", "NoSuchProperty"})

        Assert.Equal("Public Property btnText (  ) As System.String" & Environment.NewLine &
                     vbTab & "Get" & vbCrLf & vbTab & vbTab & "Return btn.Text" & vbCrLf & vbTab & "End Get" & vbCrLf &
                     vbTab & "Set ( Value As System.String )" & vbCrLf & vbTab & vbTab & "btn.Text = Value" & vbCrLf & vbTab & "End Set" & vbCrLf &
                     "End Property" & Environment.NewLine, Code)
    End Sub

    <Fact>
    Public Sub ReadOnlyProperty_GetsGetterOnly()
        Dim Code As String = GeneratePropertiesDeclarations(GetType(Button), "btn", {"Created"})

        ' A read-only property still leaves an empty line where the setter block would stand,
        ' hence the lone vbCrLf before End Property.
        Assert.Equal("Public ReadOnly Property btnCreated (  ) As System.Boolean" & Environment.NewLine &
                     vbTab & "Get" & vbCrLf & vbTab & vbTab & "Return btn.Created" & vbCrLf & vbTab & "End Get" & vbCrLf &
                     vbCrLf & "End Property" & Environment.NewLine, Code)
    End Sub

    <Fact>
    Public Sub GenericPropertyTypes_WrittenInVbSyntax()
        ' BindingList(Of ) is the open generic type, so the indexer's type stays as the parameter
        ' name T, and its index parameter is written with "Byval".
        Dim Code As String = GeneratePropertiesDeclarations(GetType(ComponentModel.BindingList(Of )), "lst", {"Item"})
        Assert.StartsWith("Public Property lstItem ( Byval index As System.Int32 ) As T" & Environment.NewLine, Code)
        Assert.Contains(vbTab & "Set ( Value As T )", Code)

        Code = GeneratePropertiesDeclarations(GetType(Net.Sockets.SocketAsyncEventArgs), "args", {"BufferList"})
        Assert.StartsWith("Public Property argsBufferList (  ) As System.Collections.Generic.IList(Of System.ArraySegment(Of System.Byte))" & Environment.NewLine, Code)
    End Sub

End Class
