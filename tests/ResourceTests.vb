Imports System.Reflection
Imports System.Resources
Imports System.Text.RegularExpressions

''' <summary>
''' GarveTra.exe must hold every resource that Form1's InitializeComponent reads, each loading as the type
''' that the designer casts it to. Form1 itself cannot load under Mono (it has no WPF), so its resources
''' are read by the name that its ComponentResourceManager uses.
''' </summary>
Public Class ResourceTests

    ''' <summary>
    ''' Loads the program by its simple name, so GarveTra must resolve from the test run's load
    ''' context.
    ''' </summary>
    Private Shared ReadOnly Program As Assembly = Assembly.Load("GarveTra")
    ''' <summary>
    ''' Climbs four folders from the test output folder to reach src, so this depends on how deep
    ''' the build output sits.
    ''' </summary>
    Private Shared ReadOnly Designer As String = IO.File.ReadAllText(
        IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "Form1.Designer.vb"))

    <Fact>
    Public Sub EveryFormResourceLoadsAsItsType()
        Dim resources As New ResourceManager("GarveTra.Form1", Program)
        ' Group 1 captures the resource key and group 2 the System.Drawing type that the designer
        ' casts it to, such as Icon or Bitmap.
        Dim reads = Regex.Matches(Designer, "resources\.GetObject\(""([^""]+)""\), System\.Drawing\.(\w+)\)")
        ' Pinning the count at 30 makes any designer change that adds or drops a resource read
        ' fail here.
        Assert.Equal(30, reads.Count)
        For Each read As Match In reads
            Dim value = resources.GetObject(read.Groups(1).Value)
            ' Passes when the runtime type name equals the cast, or when the cast is Image and the
            ' value is any Image, such as a Bitmap; the key serves as the failure message.
            Assert.True(value IsNot Nothing AndAlso value.GetType().Name = read.Groups(2).Value OrElse
                        read.Groups(2).Value = "Image" AndAlso TypeOf value Is Image, read.Groups(1).Value)
        Next
        Assert.False(String.IsNullOrWhiteSpace(resources.GetString("RichTextBox1.Text")))
    End Sub

    <Fact>
    Public Sub EveryMyResourceLoadsThroughItsProperty()
        Dim module1 = Program.GetType("GarveTra.My.Resources.Resources")
        ' Distinct, because the designer may use the same resource more than once; five different
        ' names are expected.
        Dim names = Regex.Matches(Designer, "My\.Resources\.Resources\.(\w+)").Cast(Of Match).Select(Function(m) m.Groups(1).Value).Distinct()
        Assert.Equal(5, names.Count)
        For Each name In names
            ' The generated resource properties are Friend and Shared, hence NonPublic Or Static.
            Dim image = module1.GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
            Assert.IsType(Of Bitmap)(image)
        Next
    End Sub

    <Fact>
    Public Sub EveryImageAndIconNamesSystemDrawingInFull()
        Dim drawing As New List(Of String)
        For Each table In {"GarveTra.Form1.resources", "GarveTra.Resources.resources"}
            Using reader As New IO.BinaryReader(Program.GetManifestResourceStream(table))
                ' Walks the .resources header: magic number and header version, the reader header
                ' skipped by its length, then format version and resource count, leaving the type
                ' count and type names.
                reader.ReadBytes(8)
                reader.ReadBytes(reader.ReadInt32())
                reader.ReadBytes(8)
                For Each index In Enumerable.Range(0, reader.ReadInt32())
                    Dim typeName = reader.ReadString()
                    If typeName.StartsWith("System.Drawing.") Then drawing.Add(typeName)
                Next
            End Using
        Next
        ' Three System.Drawing type names are expected across both tables, and each must name its
        ' assembly by the full strong name.
        Assert.Equal(3, drawing.Count)
        Assert.All(drawing, Sub(typeName) Assert.EndsWith(", System.Drawing, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeName))
    End Sub

End Class
