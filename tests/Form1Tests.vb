' Drives the real Form1 against the DBPresentation database on MariaDB and reads the table stu back.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a new Form1: the constructor reseeds table stu with two students and shows
    ''' the form, the test drives its text boxes and BindingNavigator buttons, and Rows reads the
    ''' saved table back as one string to compare.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' Emptying and reseeding before Show makes every test start from Ids 1 and 2, whatever an
        ' earlier test saved.
        Execute("DELETE FROM stu")
        Execute("INSERT INTO stu (Id, stuname, major, gpa) VALUES (1, 'Ann', 'Math', 3.50), (2, 'Bob', 'Art', 2.75)")
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Shared Function Execute(sql As String) As Object
        Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("DBPresentationConnectionString").ConnectionString)
            connection.Open()
            ' Using closes the connection even though Return sits inside it.
            Return New MySqlCommand(sql, connection).ExecuteScalar()
        End Using
    End Function

    Private Shared Function Rows() As String
        ' Joins the rows in Id order into a string such as "1 Ann Math 3.50; 2 Bob Art 2.75".
        Return Execute("SELECT GROUP_CONCAT(Id, ' ', stuname, ' ', major, ' ', gpa ORDER BY Id SEPARATOR '; ') FROM stu").ToString()
    End Function

    Private Function Box(name As String) As TextBox
        ' Searches nested controls too and takes the first match; a missing name throws.
        Return CType(form.Controls.Find(name, True)(0), TextBox)
    End Function

    Private Function Item(name As String) As ToolStripItem
        Return CType(form.Controls("StuBindingNavigator"), BindingNavigator).Items(name)
    End Function

    Private Sub Click(name As String)
        Item(name).PerformClick()
    End Sub

    ' Types into a box and tabs out of it, which pushes the text into the row (Mono's Form.Validate does not).
    Private Sub Type(name As String, text As String)
        Box(name).Focus()
        Box(name).Text = text
        ' Moves focus forward like Tab, leaving the box.
        form.SelectNextControl(Box(name), True, True, False, True)
    End Sub

    <Fact>
    Public Sub StartsForm1AndBrowsesTheStudents()
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Assert.Equal({"1", "Ann", "Math", "3.50"}, {Box("IdTextBox").Text, Box("StunameTextBox").Text, Box("MajorTextBox").Text, Box("GpaTextBox").Text})
        Assert.Equal("of 2", Item("BindingNavigatorCountItem").Text)
        Click("BindingNavigatorMoveNextItem")
        Assert.Equal("Bob", Box("StunameTextBox").Text)
    End Sub

    <Fact>
    Public Sub SaveInsertsAnAddedStudentOnce()
        Click("BindingNavigatorAddNewItem")
        Click("BindingNavigatorMoveLastItem") ' Mono's BindingSource.AddNew stays on the current row
        Type("IdTextBox", "3")
        Type("StunameTextBox", "Cy")
        Type("MajorTextBox", "Law")
        Type("GpaTextBox", "3.25")
        Click("StuBindingNavigatorSaveItem")
        ' The second Save must add nothing, so Id 3 appears once.
        Click("StuBindingNavigatorSaveItem")
        Assert.Equal("1 Ann Math 3.50; 2 Bob Art 2.75; 3 Cy Law 3.25", Rows())
    End Sub

    <Fact>
    Public Sub SaveUpdatesAChangedStudent()
        ' With no navigation, the edits land on the first row, Ann.
        Type("MajorTextBox", "Physics")
        Type("GpaTextBox", "3.90")
        Click("StuBindingNavigatorSaveItem")
        Assert.Equal("1 Ann Physics 3.90; 2 Bob Art 2.75", Rows())
    End Sub

    <Fact>
    Public Sub SaveRemovesADeletedStudent()
        ' Deletes the current row, Ann, so only Bob remains.
        Click("BindingNavigatorDeleteItem")
        Click("StuBindingNavigatorSaveItem")
        Assert.Equal("2 Bob Art 2.75", Rows())
    End Sub
End Class
