''' <summary>
''' Checks the typed resource classes by reflection: PropertiesOf picks their public static
''' properties of one exact type, and each fact asserts how many there are and what they return,
''' such as bitmap sides read from names, an svg root element or a RIFF/WAVE header. The culture
''' fact changes the shared Culture and resets it to Nothing in Finally, so lookups in other facts
''' use the neutral set again.
''' </summary>
Public Class ResourceTests
    ' The typed properties of a resource class that return the given type.
    Private Shared Function PropertiesOf(resourceClass As Type, propertyType As Type) As PropertyInfo()
        ' Is compares exact types, so a property declared as Image or Stream is not picked up even
        ' if it returns a Bitmap.
        Return resourceClass.GetProperties(BindingFlags.Public Or BindingFlags.Static).
            Where(Function(p) p.PropertyType Is propertyType).ToArray()
    End Function

    ' Each image is as wide as the first number in its name, 32 pixels where there is none.
    Private Shared Sub AssertBitmapsSizedByName(resourceClass As Type, expectedCount As Integer)
        Dim properties = PropertiesOf(resourceClass, GetType(Bitmap))
        Assert.Equal(expectedCount, properties.Length)
        For Each prop In properties
            ' Only the first run of digits counts: bekleyen16 expects 16x16, and a name without
            ' digits expects 32x32.
            Dim number = Regex.Match(prop.Name, "\d+")
            Dim side = If(number.Success, Integer.Parse(number.Value), 32)
            Dim image = CType(prop.GetValue(Nothing), Bitmap)
            ' Checked first so that Nothing fails with the property's name instead of a
            ' NullReferenceException on Size.
            Assert.True(image IsNot Nothing, prop.Name & " gave Nothing")
            Assert.Equal(New Size(side, side), image.Size)
        Next
    End Sub

    <Fact>
    Public Sub EveryBitmapOfTheMainSetHasTheSizeItsNameSays()
        AssertBitmapsSizedByName(GetType(My.Resources.Resources), 339)
    End Sub

    <Fact>
    Public Sub EveryBitmapOfObredexResourceHasTheSizeItsNameSays()
        AssertBitmapsSizedByName(GetType(My.Resources.ObredexResource), 70)
    End Sub

    <Fact>
    Public Sub TheIconPropertyGivesAnIcon()
        Assert.IsType(Of Icon)(My.Resources.Resources.tfontechico)
    End Sub

    <Fact>
    Public Sub EveryByteArrayPropertyGivesAnSvg()
        Dim properties = PropertiesOf(GetType(My.Resources.Resources), GetType(Byte()))
        Assert.Equal(6, properties.Length)
        For Each prop In properties
            Dim document As New Xml.XmlDocument()
            document.Load(New MemoryStream(CType(prop.GetValue(Nothing), Byte())))
            ' DocumentElement.Name includes any prefix, so only an unprefixed svg root passes;
            ' Load throws on malformed XML.
            Assert.Equal("svg", document.DocumentElement.Name)
        Next
    End Sub

    <Fact>
    Public Sub EveryStreamPropertyGivesAWav()
        Dim properties = PropertiesOf(GetType(My.Resources.Resources), GetType(UnmanagedMemoryStream))
        Assert.Equal(2, properties.Length)
        For Each prop In properties
            ' header(11) holds 12 bytes: RIFF at 0 to 3 and WAVE at 8 to 11, while bytes 4 to 7
            ' are not checked.
            Dim header(11) As Byte
            CType(prop.GetValue(Nothing), Stream).Read(header, 0, 12)
            Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(header, 0, 4))
            Assert.Equal("WAVE", Text.Encoding.ASCII.GetString(header, 8, 4))
        Next
    End Sub

    <Fact>
    Public Sub ACultureWithNoSatelliteSetFallsBackToTheNeutralSet()
        My.Resources.Resources.Culture = New CultureInfo("tr-TR")
        Try
            Assert.Equal(New Size(16, 16), My.Resources.Resources.bekleyen16.Size)
        Finally
            My.Resources.Resources.Culture = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub MySettingsGivesTheSettingsObject()
        ' My.MySettingsProperty is looked up by name in the resources' assembly, and its Settings
        ' property is non-public.
        Dim settingsModule = GetType(My.Resources.Resources).Assembly.GetType("My.MySettingsProperty")
        Dim settings = settingsModule.GetProperty("Settings", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Assert.IsAssignableFrom(Of Configuration.ApplicationSettingsBase)(settings)
    End Sub
End Class
