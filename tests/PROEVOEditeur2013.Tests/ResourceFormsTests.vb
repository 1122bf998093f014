Imports Xunit

' Each form whose InitializeComponent reads its own .resx or My.Resources opens and closes:
' a missing .resources or image list fails here under Mono.
Public Class ResourceFormsTests

    ''' <summary>
    ''' Each name is looked up as a type in the program's assembly under the PROEVOEditeur2013
    ''' namespace, so a listed name with no such type makes GetType throw instead of letting the
    ''' test pass.
    ''' </summary>
    <Theory>
    <InlineData("Add_Players_Manager_2013")>
    <InlineData("Boots_2013_Form")>
    <InlineData("Chants_Relink_DB")>
    <InlineData("Checksum_2013")>
    <InlineData("Color_Picker")>
    <InlineData("Countries_2013_Form")>
    <InlineData("DB_Add_Players")>
    <InlineData("DB_Countries_Manager_Form")>
    <InlineData("DB_League_Manager_Form")>
    <InlineData("DB_Locked_Players_Manager_Form")>
    <InlineData("DB_Teams_Manager_Form")>
    <InlineData("Dialog1")>
    <InlineData("Expand_Banners")>
    <InlineData("Expand_Boots")>
    <InlineData("FaceRelink")>
    <InlineData("FaceRelinkBAL")>
    <InlineData("Form1")>
    <InlineData("IMG_Explorer_2013_Form")>
    <InlineData("KitsRelink")>
    <InlineData("KitsView")>
    <InlineData("Kitserver_2013_Form")>
    <InlineData("Leagues_2013_Form")>
    <InlineData("Main_2013_Form")>
    <InlineData("Map_Editor")>
    <InlineData("Options")>
    <InlineData("STREditor")>
    Public Sub FormWithResourcesOpens(name As String)
        Dim formType = GetType(PROEVOEditeur2013.Form1).Assembly.GetType("PROEVOEditeur2013." & name, True)
        ' Passing True lets CreateInstance use a parameterless constructor that is not Public; the
        ' form is built and disposed but never shown, so only its construction is exercised.
        Using form = CType(Activator.CreateInstance(formType, True), System.Windows.Forms.Form)
            Assert.NotEmpty(form.Controls)
        End Using
    End Sub

End Class
