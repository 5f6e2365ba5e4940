' Builds the settings view for the template fields. It creates a Telerik RadPageView, stores it in
' the page's CustomizeFieldsPage field, applies the stylesheet skin and sets its ID. It then fills
' the view in a fixed order with static markup literals and server controls, each made by its own
' builder method and handed over through IParserAccessor.AddParsedSubObject. The first run gives
' three check boxes to each of nine standard fields, and the second repeats one block of controls
' for each of ten custom fields. The finished view goes to a trace hook and is then returned.
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Namespace ASP
Partial Public Class passwords_templates_add_aspx
    Inherits Global.passwords_templates_add


    ''' <summary>
    ''' DebuggerNonUserCode marks this method as non-user code, so with Just My Code turned on the
    ''' debugger steps over this construction. Breakpoints for the page's behaviour belong in the
    ''' inherited passwords_templates_add class, not in this long build sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCustomizeFieldsPage() As Telerik.Web.UI.RadPageView

        ' Each call makes a fresh view and a fresh set of children. Calling the method a second
        ' time would point CustomizeFieldsPage at the new instance and leave the first one
        ' detached, so it should run once per page build.
        Dim view As New Telerik.Web.UI.RadPageView
        ' The field is set before any child is built. CustomizeFieldsPage therefore already refers
        ' to this exact instance while the child builders run, and later page code that reads the
        ' field gets the same object that is returned below.
        Me.CustomizeFieldsPage = view
        ' The stylesheet-theme skin is applied first so that anything assigned afterwards, such as
        ' the ID on the next line, overrides a skin value for the same property. If this call
        ' moved below the property assignments, the skin could overwrite them.
        view.ApplyStyleSheetSkin(Me)
        ' The ID is a fixed literal, so the view has the same identity on every request and
        ' FindControl lookups by this name keep working. It must stay unique among the view's
        ' siblings.
        view.ID = "CustomizeFieldsPage"
        ' The view's content alternates between LiteralControl instances and server controls. Each
        ' literal carries the static HTML that sits before the next control, and the numbers in
        ' the literal names are only identifiers. The order of the calls alone decides where each
        ' piece renders, and gaps in the numbering have no meaning for that order.
        Dim lit357 As LiteralControl = Me.__BuildControl__control357()
        ' The view is cast to IParserAccessor once, and every child goes through the same
        ' accessor. AddParsedSubObject is the entry point the page parser uses for nested content,
        ' and the base Control implementation appends the object to the child collection.
        Dim parser As IParserAccessor = view
        ' Add order is both render order and child index. Inserting, removing or reordering any
        ' AddParsedSubObject call shifts every later child. That moves the HTML and changes the
        ' positions that view state is matched against on postback, so the tree must be built the
        ' same way on every request.
        parser.AddParsedSubObject(lit357)
        ' HintImage is the second child, at index 1 after literal 357, and it sits ahead of the
        ' first standard-field check box. This method only places the image; its properties come
        ' from its builder.
        Dim hintImageCtrl As Image = Me.__BuildControlHintImage()
        parser.AddParsedSubObject(hintImageCtrl)
        ' Literal 358 closes the heading cell that holds the hint image. It then writes a header
        ' row of four th cells (Field, Show, Required, Hide column) and opens the Title row,
        ' ending inside its open Show cell. The header count has to stay equal to the caption cell
        ' plus the three boxes in each standard row.
        Dim lit358 As LiteralControl = Me.__BuildControl__control358()
        ' This literal sits at index 2 and is the last piece before the standard rows. Anything
        ' inserted between it and the Title show box would render inside the Title row's Show
        ' cell, because literal 358 has already opened that cell.
        parser.AddParsedSubObject(lit358)
        ' Each standard field gets a fixed triple: a show check box, a Required check box and a
        ' HideColumn check box, each preceded by its own literal. Title is first, and its show box
        ' lands at child index 3 after literals 357 and 358 and the hint image.
        Dim titleCheckBoxCtrl As CheckBox = Me.__BuildControlTitleCheckBox()
        ' The Title show box goes in while the Show cell is open, so it renders there. Its builder
        ' sets no Text, so the only caption beside it is the word Title that literal 358 writes in
        ' the first cell of the row.
        parser.AddParsedSubObject(titleCheckBoxCtrl)
        ' Literal 359 is the Cell string, which ends the Show cell and opens the Required cell.
        ' Every literal between two boxes of the same standard row is this string, so the three
        ' boxes fill three adjacent cells in Show, Required and Hide column order.
        Dim lit359 As LiteralControl = Me.__BuildControl__control359()
        parser.AddParsedSubObject(lit359)
        ' This method sets no link between the Required box and the show box before it. Any rule
        ' that a required field must also be shown is not enforced at this point.
        Dim titleRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlTitleRequiredCheckBox()
        ' Title's Required box lands at index 5, in the cell that literal 359 just opened.
        parser.AddParsedSubObject(titleRequiredCheckBoxCtrl)
        ' Literal 360 is Cell again. It moves the output from the Required cell into the Hide
        ' column cell of the Title row.
        Dim lit360 As LiteralControl = Me.__BuildControl__control360()
        parser.AddParsedSubObject(lit360)
        ' HideColumn closes Title's triple. The literal that follows opens the User name triple,
        ' so a new standard field has to be added as three literal-and-check-box pairs in this
        ' same order.
        Dim titleHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlTitleHideColumnCheckBox()
        ' Title's HideColumn box at index 7 is the last control in the Title row. The row's cell
        ' and tr stay open after it, and only the Row markup in the next literal closes them.
        parser.AddParsedSubObject(titleHideColumnCheckBoxCtrl)
        ' Literal 361 comes from Row("User name"). It closes the open cell and row, writes a new
        ' row whose first cell holds the caption, and leaves the Show cell open. Captions exist
        ' only in these Row literals, so renaming a field's caption means editing its Row text,
        ' not a control.
        Dim lit361 As LiteralControl = Me.__BuildControl__control361()
        parser.AddParsedSubObject(lit361)
        ' User name repeats the Title pattern exactly. With two children per pair and three pairs
        ' per field, each standard field takes six children, so this show box sits at index 3 + 6
        ' = 9.
        Dim userNameCheckBoxCtrl As CheckBox = Me.__BuildControlUserNameCheckBox()
        ' User name's show box renders in the cell that literal 361 left open.
        parser.AddParsedSubObject(userNameCheckBoxCtrl)
        Dim lit362 As LiteralControl = Me.__BuildControl__control362()
        ' As in the Title row, the two Cell literals of this field sit at indices 10 and 12. They
        ' separate the show, Required and HideColumn boxes at indices 9, 11 and 13.
        parser.AddParsedSubObject(lit362)
        Dim userNameRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlUserNameRequiredCheckBox()
        parser.AddParsedSubObject(userNameRequiredCheckBoxCtrl)
        Dim lit363 As LiteralControl = Me.__BuildControl__control363()
        parser.AddParsedSubObject(lit363)
        Dim userNameHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlUserNameHideColumnCheckBox()
        parser.AddParsedSubObject(userNameHideColumnCheckBoxCtrl)
        ' Literal 364 is Row("Description") at index 14. It closes the User name row right after
        ' that row's HideColumn box at index 13.
        Dim lit364 As LiteralControl = Me.__BuildControl__control364()
        parser.AddParsedSubObject(lit364)
        ' Description's show box is at index 15, which is six past User name's. An extra standard
        ' field inserted above it would push this and every later index up by six.
        Dim descriptionCheckBoxCtrl As CheckBox = Me.__BuildControlDescriptionCheckBox()
        parser.AddParsedSubObject(descriptionCheckBoxCtrl)
        Dim lit365 As LiteralControl = Me.__BuildControl__control365()
        parser.AddParsedSubObject(lit365)
        Dim descriptionRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlDescriptionRequiredCheckBox()
        ' Description's Required box is at index 17, two past its show box, matching the offset in
        ' every standard row.
        parser.AddParsedSubObject(descriptionRequiredCheckBoxCtrl)
        Dim lit366 As LiteralControl = Me.__BuildControl__control366()
        parser.AddParsedSubObject(lit366)
        Dim descriptionHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlDescriptionHideColumnCheckBox()
        parser.AddParsedSubObject(descriptionHideColumnCheckBoxCtrl)
        ' Literal 367 is Row("Account type") at index 20. Row puts the caption into the markup
        ' exactly as given, so the space inside it renders as written.
        Dim lit367 As LiteralControl = Me.__BuildControl__control367()
        parser.AddParsedSubObject(lit367)
        ' Account type keeps the same three boxes. The naming pattern NameCheckBox,
        ' NameRequiredCheckBox and NameHideColumnCheckBox holds for all nine standard fields, and
        ' code that looks the boxes up by name relies on it.
        Dim accountTypeCheckBoxCtrl As CheckBox = Me.__BuildControlAccountTypeCheckBox()
        ' Account type's show box is at index 21, which is 3 + 6 × 3 for the fourth standard
        ' field.
        parser.AddParsedSubObject(accountTypeCheckBoxCtrl)
        Dim lit368 As LiteralControl = Me.__BuildControl__control368()
        parser.AddParsedSubObject(lit368)
        Dim accountTypeRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlAccountTypeRequiredCheckBox()
        parser.AddParsedSubObject(accountTypeRequiredCheckBoxCtrl)
        Dim lit369 As LiteralControl = Me.__BuildControl__control369()
        parser.AddParsedSubObject(lit369)
        Dim accountTypeHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlAccountTypeHideColumnCheckBox()
        parser.AddParsedSubObject(accountTypeHideColumnCheckBoxCtrl)
        ' Literal 370 is Row("URL") at index 26. The caption is upper case, matching the
        ' upper-case URL in the control IDs that follow.
        Dim lit370 As LiteralControl = Me.__BuildControl__control370()
        parser.AddParsedSubObject(lit370)
        ' The builder names spell URL in upper case, while the local variables use url. Both refer
        ' to the same three controls, and any code that finds them by ID has to use the spelling
        ' their builders assign.
        Dim urlCheckBoxCtrl As CheckBox = Me.__BuildControlURLCheckBox()
        ' URL's show box is at index 27, the fifth standard field.
        parser.AddParsedSubObject(urlCheckBoxCtrl)
        Dim lit371 As LiteralControl = Me.__BuildControl__control371()
        parser.AddParsedSubObject(lit371)
        Dim urlRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlURLRequiredCheckBox()
        parser.AddParsedSubObject(urlRequiredCheckBoxCtrl)
        Dim lit372 As LiteralControl = Me.__BuildControl__control372()
        parser.AddParsedSubObject(lit372)
        Dim urlHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlURLHideColumnCheckBox()
        parser.AddParsedSubObject(urlHideColumnCheckBoxCtrl)
        ' Literal 373 is Row("Password") at index 32. It closes the URL row after URL's HideColumn
        ' box at index 31.
        Dim lit373 As LiteralControl = Me.__BuildControl__control373()
        parser.AddParsedSubObject(lit373)
        ' Password and the PasswordStrength field that follows are separate standard fields, each
        ' with a full triple of its own. Strength can therefore be shown, required or hidden
        ' independently of the password itself.
        Dim passwordCheckBoxCtrl As CheckBox = Me.__BuildControlPasswordCheckBox()
        ' Password's show box is at index 33, which is 3 + 6 × 5.
        parser.AddParsedSubObject(passwordCheckBoxCtrl)
        Dim lit374 As LiteralControl = Me.__BuildControl__control374()
        parser.AddParsedSubObject(lit374)
        Dim passwordRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlPasswordRequiredCheckBox()
        parser.AddParsedSubObject(passwordRequiredCheckBoxCtrl)
        Dim lit375 As LiteralControl = Me.__BuildControl__control375()
        parser.AddParsedSubObject(lit375)
        Dim passwordHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlPasswordHideColumnCheckBox()
        parser.AddParsedSubObject(passwordHideColumnCheckBoxCtrl)
        ' Literal 376 is Row("Password strength") at index 38. It opens the row whose three boxes
        ' follow at indices 39, 41 and 43.
        Dim lit376 As LiteralControl = Me.__BuildControl__control376()
        parser.AddParsedSubObject(lit376)
        ' PasswordStrength's show box is at index 3 + 6 × 6 = 39, the seventh of the nine standard
        ' fields.
        Dim passwordStrengthCheckBoxCtrl As CheckBox = Me.__BuildControlPasswordStrengthCheckBox()
        parser.AddParsedSubObject(passwordStrengthCheckBoxCtrl)
        Dim lit377 As LiteralControl = Me.__BuildControl__control377()
        parser.AddParsedSubObject(lit377)
        Dim passwordStrengthRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlPasswordStrengthRequiredCheckBox()
        parser.AddParsedSubObject(passwordStrengthRequiredCheckBoxCtrl)
        Dim lit378 As LiteralControl = Me.__BuildControl__control378()
        parser.AddParsedSubObject(lit378)
        Dim passwordStrengthHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlPasswordStrengthHideColumnCheckBox()
        parser.AddParsedSubObject(passwordStrengthHideColumnCheckBoxCtrl)
        ' Literal 379 is Row("Expiry date") at index 44.
        Dim lit379 As LiteralControl = Me.__BuildControl__control379()
        parser.AddParsedSubObject(lit379)
        ' Expiry date is the eighth standard field, and its show box is at index 45. It follows
        ' the same three-box pattern as the text fields above, with nothing date-specific added
        ' here.
        Dim expiryDateCheckBoxCtrl As CheckBox = Me.__BuildControlExpiryDateCheckBox()
        parser.AddParsedSubObject(expiryDateCheckBoxCtrl)
        Dim lit380 As LiteralControl = Me.__BuildControl__control380()
        parser.AddParsedSubObject(lit380)
        Dim expiryDateRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlExpiryDateRequiredCheckBox()
        parser.AddParsedSubObject(expiryDateRequiredCheckBoxCtrl)
        Dim lit381 As LiteralControl = Me.__BuildControl__control381()
        parser.AddParsedSubObject(lit381)
        Dim expiryDateHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlExpiryDateHideColumnCheckBox()
        parser.AddParsedSubObject(expiryDateHideColumnCheckBoxCtrl)
        ' Literal 382 is Row("Notes") at index 50. It opens the ninth and last standard row.
        Dim lit382 As LiteralControl = Me.__BuildControl__control382()
        parser.AddParsedSubObject(lit382)
        ' Notes closes the standard run. Its HideColumn box, built a few lines below, is the 27th
        ' standard check box (9 fields × 3) and sits at index 55.
        Dim notesCheckBoxCtrl As CheckBox = Me.__BuildControlNotesCheckBox()
        ' Notes' show box is at index 51, which is 3 + 6 × 8.
        parser.AddParsedSubObject(notesCheckBoxCtrl)
        Dim lit383 As LiteralControl = Me.__BuildControl__control383()
        parser.AddParsedSubObject(lit383)
        Dim notesRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlNotesRequiredCheckBox()
        ' Notes' Required box is at index 53, between the two Cell literals at 52 and 54.
        parser.AddParsedSubObject(notesRequiredCheckBoxCtrl)
        Dim lit384 As LiteralControl = Me.__BuildControl__control384()
        parser.AddParsedSubObject(lit384)
        Dim notesHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlNotesHideColumnCheckBox()
        parser.AddParsedSubObject(notesHideColumnCheckBoxCtrl)
        ' Literal 385 closes the standard-field markup and is child 56.
        Dim lit385 As LiteralControl = Me.__BuildControl__control385()
        ' Literal 385 ends the four-column table and opens an eight-column one. It stops inside
        ' that table's heading cell after the words Custom fields and a space, so the next child,
        ' Image18, renders in that heading just as HintImage does in the standard heading.
        parser.AddParsedSubObject(lit385)
        ' Image18 is child 57 and starts the custom-field section. It is the second image in the
        ' view after HintImage and is placed the same way.
        Dim image18Ctrl As Image = Me.__BuildControlImage18()
        ' Image18 is built by the same helper as HintImage, so it carries the same ImageUrl and
        ' shows the same image file.
        parser.AddParsedSubObject(image18Ctrl)
        ' Literal 386 closes the custom heading and writes eight th cells: Field, Use, Name,
        ' Required, Encrypt, Hide column, Type and Settings. It then opens the Custom field 1 row
        ' and leaves its Use cell open for the enable box.
        Dim lit386 As LiteralControl = Me.__BuildControl__control386()
        ' Literal 386 sits at index 58. Every custom block is counted from here, so field n's
        ' enable box is at 59 + 20 × (n - 1).
        parser.AddParsedSubObject(lit386)
        ' Custom fields repeat one block per field, fields 1 to 10. A block holds ten controls: an
        ' enable check box, a Label, a TextBox, Required, Encrypt and HideColumn check boxes, the
        ' field-type RadComboBox, and password, select and radio settings containers, each
        ' preceded by a literal. That makes 20 children per block, and field 1's enable box is at
        ' index 59.
        Dim genericField1CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField1CheckBox()
        ' Field 1's enable box renders in the Use column, the second of the eight custom columns.
        parser.AddParsedSubObject(genericField1CheckBoxCtrl)
        ' Literal 387 is Cell. It closes the Use cell and opens the Name cell, where both the
        ' Label and the TextBox go.
        Dim lit387 As LiteralControl = Me.__BuildControl__control387()
        parser.AddParsedSubObject(lit387)
        ' The Label and the TextBox after it are separate server controls. One can change without
        ' the other, and both are found by their field-numbered names.
        Dim genericField1LabelCtrl As Label = Me.__BuildControlGenericField1Label()
        ' The Label at index 61 renders as an HTML label tied to field 1's TextBox, because
        ' NameLabel sets AssociatedControlID. ASP.NET resolves that ID when the label renders, so
        ' the TextBox only has to be in the tree by then; adding it after the Label is enough.
        parser.AddParsedSubObject(genericField1LabelCtrl)
        ' Literal 388 is a single space, not Cell, so the Label and TextBox share the Name cell.
        ' The six Cell literals in each block, plus the caption cell, give the eight columns of
        ' the header.
        Dim lit388 As LiteralControl = Me.__BuildControl__control388()
        parser.AddParsedSubObject(lit388)
        ' The TextBox is the only free-text input in each custom block; every other input in the
        ' block is a check box or the combo box.
        Dim genericField1TextboxCtrl As TextBox = Me.__BuildControlGenericField1Textbox()
        ' Field 1's TextBox sits at index 63. Its ID has to equal the string NameLabel(1) builds,
        ' or the Label cannot find it.
        parser.AddParsedSubObject(genericField1TextboxCtrl)
        ' Literal 389 is Cell. It closes the Name cell and opens the Required cell.
        Dim lit389 As LiteralControl = Me.__BuildControl__control389()
        parser.AddParsedSubObject(lit389)
        ' Required in a custom block works like the standard Required boxes. This method sets no
        ' link between it and the enable box or the field type.
        Dim genericField1RequiredCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField1RequiredCheckBox()
        parser.AddParsedSubObject(genericField1RequiredCheckBoxCtrl)
        ' Literal 390 is Cell and moves into the Encrypt column.
        Dim lit390 As LiteralControl = Me.__BuildControl__control390()
        parser.AddParsedSubObject(lit390)
        ' Only custom fields get an Encrypt check box. The standard rows above have just show,
        ' Required and HideColumn boxes, so extending encryption to a standard field would mean
        ' adding a control there.
        Dim genericField1EncryptCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField1EncryptCheckBox()
        parser.AddParsedSubObject(genericField1EncryptCheckBoxCtrl)
        ' Literal 391 is Cell and moves into the Hide column cell.
        Dim lit391 As LiteralControl = Me.__BuildControl__control391()
        parser.AddParsedSubObject(lit391)
        ' HideColumn is the last check box in the block. Every custom field has four check boxes,
        ' making 40 across the ten blocks, on top of the 27 standard ones.
        Dim genericField1HideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField1HideColumnCheckBox()
        parser.AddParsedSubObject(genericField1HideColumnCheckBoxCtrl)
        ' Literal 392 is Cell and opens the Type column, where the combo box renders.
        Dim lit392 As LiteralControl = Me.__BuildControl__control392()
        parser.AddParsedSubObject(lit392)
        ' The combo box builders use the short GenFieldN prefix, while the other custom-field
        ' controls use GenericFieldN. Lookups by name have to use each spelling exactly as it is
        ' written.
        Dim genField1FieldTypeCtrl As RadComboBox = Me.__BuildControlGenField1FieldType()
        ' Field 1's combo box at index 71 holds the four items FieldTypes adds, in the order Text,
        ' Password, Select, Radio.
        parser.AddParsedSubObject(genField1FieldTypeCtrl)
        ' Literal 401 is the last Cell of the block. It opens the Settings column, and all three
        ' settings containers render inside that one cell.
        Dim lit401 As LiteralControl = Me.__BuildControl__control401()
        parser.AddParsedSubObject(lit401)
        ' All three settings containers are HtmlGenericControl elements, and they are added for
        ' every custom field whatever type the combo box holds. This method sets no visibility on
        ' them, so all three exist in the tree on every request.
        Dim passwordField1SettingsCtrl As HtmlGenericControl = Me.__BuildControlPasswordField1Settings()
        ' The password settings container is at index 73. SettingsDiv gives it only a skin, an ID
        ' and the div tag, so it adds no children of its own.
        parser.AddParsedSubObject(passwordField1SettingsCtrl)
        ' Literal 411 is just a line break, not Cell. The select container that follows therefore
        ' stays in the same Settings cell as the password container.
        Dim lit411 As LiteralControl = Me.__BuildControl__control411()
        parser.AddParsedSubObject(lit411)
        ' The select settings container comes between the password and radio containers. Each
        ' block keeps this fixed password, select, radio order, so code that walks the children by
        ' position sees the same pattern in every block.
        Dim selectField1SettingsCtrl As HtmlGenericControl = Me.__BuildControlSelectField1Settings()
        ' The select container sits at index 75, between the two line-break literals of this
        ' block.
        parser.AddParsedSubObject(selectField1SettingsCtrl)
        ' Literal 414 is another bare line break and keeps the radio container in the Settings
        ' cell.
        Dim lit414 As LiteralControl = Me.__BuildControl__control414()
        parser.AddParsedSubObject(lit414)
        ' The radio settings container ends field 1's block at index 77, which is 58 + 20 - 1. The
        ' next literal, 417, is index 78 and leads into field 2.
        Dim radioField1SettingsCtrl As HtmlGenericControl = Me.__BuildControlRadioField1Settings()
        parser.AddParsedSubObject(radioField1SettingsCtrl)
        ' Literal 417 is Row("Custom field 2") at index 78. It closes field 1's Settings cell and
        ' row and opens field 2's Use cell, just as each standard Row literal ends the row before
        ' it.
        Dim lit417 As LiteralControl = Me.__BuildControl__control417()
        parser.AddParsedSubObject(lit417)
        ' Field 2's block matches field 1's, with 2 in every control name, and its enable box is
        ' at index 79. The ten blocks differ only in that number, so a layout change to one custom
        ' field has to be copied into all ten to keep them alike.
        Dim genericField2CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField2CheckBox()
        parser.AddParsedSubObject(genericField2CheckBoxCtrl)
        Dim lit418 As LiteralControl = Me.__BuildControl__control418()
        parser.AddParsedSubObject(lit418)
        ' NameLabel(2) builds both its own ID and the associated TextBox ID from the number 2. The
        ' number passed in has to match the block, or the label would point at another block's
        ' TextBox.
        Dim genericField2LabelCtrl As Label = Me.__BuildControlGenericField2Label()
        parser.AddParsedSubObject(genericField2LabelCtrl)
        Dim lit419 As LiteralControl = Me.__BuildControl__control419()
        parser.AddParsedSubObject(lit419)
        Dim genericField2TextboxCtrl As TextBox = Me.__BuildControlGenericField2Textbox()
        parser.AddParsedSubObject(genericField2TextboxCtrl)
        Dim lit420 As LiteralControl = Me.__BuildControl__control420()
        parser.AddParsedSubObject(lit420)
        Dim genericField2RequiredCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField2RequiredCheckBox()
        parser.AddParsedSubObject(genericField2RequiredCheckBoxCtrl)
        Dim lit421 As LiteralControl = Me.__BuildControl__control421()
        parser.AddParsedSubObject(lit421)
        Dim genericField2EncryptCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField2EncryptCheckBox()
        parser.AddParsedSubObject(genericField2EncryptCheckBoxCtrl)
        Dim lit422 As LiteralControl = Me.__BuildControl__control422()
        parser.AddParsedSubObject(lit422)
        Dim genericField2HideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField2HideColumnCheckBox()
        parser.AddParsedSubObject(genericField2HideColumnCheckBoxCtrl)
        Dim lit423 As LiteralControl = Me.__BuildControl__control423()
        parser.AddParsedSubObject(lit423)
        ' Field 2's combo box is at index 91, which is 79 + 12.
        Dim genField2FieldTypeCtrl As RadComboBox = Me.__BuildControlGenField2FieldType()
        parser.AddParsedSubObject(genField2FieldTypeCtrl)
        Dim lit432 As LiteralControl = Me.__BuildControl__control432()
        parser.AddParsedSubObject(lit432)
        Dim passwordField2SettingsCtrl As HtmlGenericControl = Me.__BuildControlPasswordField2Settings()
        parser.AddParsedSubObject(passwordField2SettingsCtrl)
        Dim lit442 As LiteralControl = Me.__BuildControl__control442()
        parser.AddParsedSubObject(lit442)
        Dim selectField2SettingsCtrl As HtmlGenericControl = Me.__BuildControlSelectField2Settings()
        parser.AddParsedSubObject(selectField2SettingsCtrl)
        Dim lit445 As LiteralControl = Me.__BuildControl__control445()
        parser.AddParsedSubObject(lit445)
        Dim radioField2SettingsCtrl As HtmlGenericControl = Me.__BuildControlRadioField2Settings()
        parser.AddParsedSubObject(radioField2SettingsCtrl)
        ' Literal 448 is Row("Custom field 3") at index 98. Each custom Row literal sits at 78 +
        ' 20 × (n - 2) for field n.
        Dim lit448 As LiteralControl = Me.__BuildControl__control448()
        parser.AddParsedSubObject(lit448)
        ' Field 3's enable box is at index 58 + 20 × 2 + 1 = 99.
        Dim genericField3CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField3CheckBox()
        parser.AddParsedSubObject(genericField3CheckBoxCtrl)
        Dim lit449 As LiteralControl = Me.__BuildControl__control449()
        parser.AddParsedSubObject(lit449)
        ' Field 3's Label is at index 101 and, through NameLabel(3), points at
        ' GenericField3Textbox.
        Dim genericField3LabelCtrl As Label = Me.__BuildControlGenericField3Label()
        parser.AddParsedSubObject(genericField3LabelCtrl)
        Dim lit450 As LiteralControl = Me.__BuildControl__control450()
        parser.AddParsedSubObject(lit450)
        Dim genericField3TextboxCtrl As TextBox = Me.__BuildControlGenericField3Textbox()
        parser.AddParsedSubObject(genericField3TextboxCtrl)
        Dim lit451 As LiteralControl = Me.__BuildControl__control451()
        parser.AddParsedSubObject(lit451)
        Dim genericField3RequiredCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField3RequiredCheckBox()
        parser.AddParsedSubObject(genericField3RequiredCheckBoxCtrl)
        Dim lit452 As LiteralControl = Me.__BuildControl__control452()
        parser.AddParsedSubObject(lit452)
        Dim genericField3EncryptCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField3EncryptCheckBox()
        parser.AddParsedSubObject(genericField3EncryptCheckBoxCtrl)
        Dim lit453 As LiteralControl = Me.__BuildControl__control453()
        parser.AddParsedSubObject(lit453)
        Dim genericField3HideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField3HideColumnCheckBox()
        parser.AddParsedSubObject(genericField3HideColumnCheckBoxCtrl)
        Dim lit454 As LiteralControl = Me.__BuildControl__control454()
        parser.AddParsedSubObject(lit454)
        ' Field 3's type combo box is at index 111, six controls and seven literals past its
        ' enable box. That offset is the same in every block.
        Dim genField3FieldTypeCtrl As RadComboBox = Me.__BuildControlGenField3FieldType()
        parser.AddParsedSubObject(genField3FieldTypeCtrl)
        Dim lit463 As LiteralControl = Me.__BuildControl__control463()
        parser.AddParsedSubObject(lit463)
        Dim passwordField3SettingsCtrl As HtmlGenericControl = Me.__BuildControlPasswordField3Settings()
        parser.AddParsedSubObject(passwordField3SettingsCtrl)
        Dim lit473 As LiteralControl = Me.__BuildControl__control473()
        parser.AddParsedSubObject(lit473)
        Dim selectField3SettingsCtrl As HtmlGenericControl = Me.__BuildControlSelectField3Settings()
        parser.AddParsedSubObject(selectField3SettingsCtrl)
        Dim lit476 As LiteralControl = Me.__BuildControl__control476()
        parser.AddParsedSubObject(lit476)
        Dim radioField3SettingsCtrl As HtmlGenericControl = Me.__BuildControlRadioField3Settings()
        parser.AddParsedSubObject(radioField3SettingsCtrl)
        ' Literal 479 is Row("Custom field 4") at index 118.
        Dim lit479 As LiteralControl = Me.__BuildControl__control479()
        parser.AddParsedSubObject(lit479)
        ' Field 4's enable box sits at index 119. As in every block, the enable box is the second
        ' child of its block, right after the block's opening literal.
        Dim genericField4CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField4CheckBox()
        parser.AddParsedSubObject(genericField4CheckBoxCtrl)
        Dim lit480 As LiteralControl = Me.__BuildControl__control480()
        parser.AddParsedSubObject(lit480)
        Dim genericField4LabelCtrl As Label = Me.__BuildControlGenericField4Label()
        parser.AddParsedSubObject(genericField4LabelCtrl)
        Dim lit481 As LiteralControl = Me.__BuildControl__control481()
        parser.AddParsedSubObject(lit481)
        Dim genericField4TextboxCtrl As TextBox = Me.__BuildControlGenericField4Textbox()
        parser.AddParsedSubObject(genericField4TextboxCtrl)
        Dim lit482 As LiteralControl = Me.__BuildControl__control482()
        parser.AddParsedSubObject(lit482)
        Dim genericField4RequiredCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField4RequiredCheckBox()
        parser.AddParsedSubObject(genericField4RequiredCheckBoxCtrl)
        Dim lit483 As LiteralControl = Me.__BuildControl__control483()
        parser.AddParsedSubObject(lit483)
        Dim genericField4EncryptCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField4EncryptCheckBox()
        parser.AddParsedSubObject(genericField4EncryptCheckBoxCtrl)
        Dim lit484 As LiteralControl = Me.__BuildControl__control484()
        parser.AddParsedSubObject(lit484)
        Dim genericField4HideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField4HideColumnCheckBox()
        parser.AddParsedSubObject(genericField4HideColumnCheckBoxCtrl)
        Dim lit485 As LiteralControl = Me.__BuildControl__control485()
        parser.AddParsedSubObject(lit485)
        ' Field 4's combo box is at index 131.
        Dim genField4FieldTypeCtrl As RadComboBox = Me.__BuildControlGenField4FieldType()
        parser.AddParsedSubObject(genField4FieldTypeCtrl)
        Dim lit494 As LiteralControl = Me.__BuildControl__control494()
        parser.AddParsedSubObject(lit494)
        Dim passwordField4SettingsCtrl As HtmlGenericControl = Me.__BuildControlPasswordField4Settings()
        parser.AddParsedSubObject(passwordField4SettingsCtrl)
        Dim lit504 As LiteralControl = Me.__BuildControl__control504()
        parser.AddParsedSubObject(lit504)
        Dim selectField4SettingsCtrl As HtmlGenericControl = Me.__BuildControlSelectField4Settings()
        parser.AddParsedSubObject(selectField4SettingsCtrl)
        Dim lit507 As LiteralControl = Me.__BuildControl__control507()
        parser.AddParsedSubObject(lit507)
        Dim radioField4SettingsCtrl As HtmlGenericControl = Me.__BuildControlRadioField4Settings()
        parser.AddParsedSubObject(radioField4SettingsCtrl)
        ' Literal 510 is Row("Custom field 5") at index 138. It opens the fifth of the ten custom
        ' rows.
        Dim lit510 As LiteralControl = Me.__BuildControl__control510()
        parser.AddParsedSubObject(lit510)
        ' Field 5's enable box is at index 139. Blocks 1 to 5 fill indices 58 to 157 together.
        Dim genericField5CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField5CheckBox()
        parser.AddParsedSubObject(genericField5CheckBoxCtrl)
        Dim lit511 As LiteralControl = Me.__BuildControl__control511()
        parser.AddParsedSubObject(lit511)
        Dim genericField5LabelCtrl As Label = Me.__BuildControlGenericField5Label()
        parser.AddParsedSubObject(genericField5LabelCtrl)
        Dim lit512 As LiteralControl = Me.__BuildControl__control512()
        parser.AddParsedSubObject(lit512)
        Dim genericField5TextboxCtrl As TextBox = Me.__BuildControlGenericField5Textbox()
        parser.AddParsedSubObject(genericField5TextboxCtrl)
        Dim lit513 As LiteralControl = Me.__BuildControl__control513()
        parser.AddParsedSubObject(lit513)
        Dim genericField5RequiredCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField5RequiredCheckBox()
        parser.AddParsedSubObject(genericField5RequiredCheckBoxCtrl)
        Dim lit514 As LiteralControl = Me.__BuildControl__control514()
        parser.AddParsedSubObject(lit514)
        Dim genericField5EncryptCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField5EncryptCheckBox()
        parser.AddParsedSubObject(genericField5EncryptCheckBoxCtrl)
        Dim lit515 As LiteralControl = Me.__BuildControl__control515()
        parser.AddParsedSubObject(lit515)
        Dim genericField5HideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField5HideColumnCheckBox()
        parser.AddParsedSubObject(genericField5HideColumnCheckBoxCtrl)
        Dim lit516 As LiteralControl = Me.__BuildControl__control516()
        parser.AddParsedSubObject(lit516)
        ' Field 5's combo box is at index 151, which is 71 + 20 × 4.
        Dim genField5FieldTypeCtrl As RadComboBox = Me.__BuildControlGenField5FieldType()
        parser.AddParsedSubObject(genField5FieldTypeCtrl)
        Dim lit525 As LiteralControl = Me.__BuildControl__control525()
        parser.AddParsedSubObject(lit525)
        Dim passwordField5SettingsCtrl As HtmlGenericControl = Me.__BuildControlPasswordField5Settings()
        parser.AddParsedSubObject(passwordField5SettingsCtrl)
        Dim lit535 As LiteralControl = Me.__BuildControl__control535()
        parser.AddParsedSubObject(lit535)
        Dim selectField5SettingsCtrl As HtmlGenericControl = Me.__BuildControlSelectField5Settings()
        parser.AddParsedSubObject(selectField5SettingsCtrl)
        Dim lit538 As LiteralControl = Me.__BuildControl__control538()
        parser.AddParsedSubObject(lit538)
        Dim radioField5SettingsCtrl As HtmlGenericControl = Me.__BuildControlRadioField5Settings()
        parser.AddParsedSubObject(radioField5SettingsCtrl)
        ' Literal 541 is Row("Custom field 6") at index 158. It closes field 5's block, which ends
        ' with the radio container at index 157.
        Dim lit541 As LiteralControl = Me.__BuildControl__control541()
        parser.AddParsedSubObject(lit541)
        ' Field 6's enable box is at index 159. Dropping a control from this block alone would
        ' make it 19 children long and shift fields 7 to 10 down by one.
        Dim genericField6CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField6CheckBox()
        parser.AddParsedSubObject(genericField6CheckBoxCtrl)
        Dim lit542 As LiteralControl = Me.__BuildControl__control542()
        parser.AddParsedSubObject(lit542)
        Dim genericField6LabelCtrl As Label = Me.__BuildControlGenericField6Label()
        parser.AddParsedSubObject(genericField6LabelCtrl)
        Dim lit543 As LiteralControl = Me.__BuildControl__control543()
        parser.AddParsedSubObject(lit543)
        Dim genericField6TextboxCtrl As TextBox = Me.__BuildControlGenericField6Textbox()
        parser.AddParsedSubObject(genericField6TextboxCtrl)
        Dim lit544 As LiteralControl = Me.__BuildControl__control544()
        parser.AddParsedSubObject(lit544)
        Dim genericField6RequiredCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField6RequiredCheckBox()
        parser.AddParsedSubObject(genericField6RequiredCheckBoxCtrl)
        Dim lit545 As LiteralControl = Me.__BuildControl__control545()
        parser.AddParsedSubObject(lit545)
        Dim genericField6EncryptCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField6EncryptCheckBox()
        parser.AddParsedSubObject(genericField6EncryptCheckBoxCtrl)
        Dim lit546 As LiteralControl = Me.__BuildControl__control546()
        parser.AddParsedSubObject(lit546)
        Dim genericField6HideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField6HideColumnCheckBox()
        parser.AddParsedSubObject(genericField6HideColumnCheckBoxCtrl)
        Dim lit547 As LiteralControl = Me.__BuildControl__control547()
        parser.AddParsedSubObject(lit547)
        ' Field 6's combo box is at index 171.
        Dim genField6FieldTypeCtrl As RadComboBox = Me.__BuildControlGenField6FieldType()
        parser.AddParsedSubObject(genField6FieldTypeCtrl)
        Dim lit556 As LiteralControl = Me.__BuildControl__control556()
        parser.AddParsedSubObject(lit556)
        Dim passwordField6SettingsCtrl As HtmlGenericControl = Me.__BuildControlPasswordField6Settings()
        parser.AddParsedSubObject(passwordField6SettingsCtrl)
        Dim lit566 As LiteralControl = Me.__BuildControl__control566()
        parser.AddParsedSubObject(lit566)
        Dim selectField6SettingsCtrl As HtmlGenericControl = Me.__BuildControlSelectField6Settings()
        parser.AddParsedSubObject(selectField6SettingsCtrl)
        Dim lit569 As LiteralControl = Me.__BuildControl__control569()
        parser.AddParsedSubObject(lit569)
        Dim radioField6SettingsCtrl As HtmlGenericControl = Me.__BuildControlRadioField6Settings()
        parser.AddParsedSubObject(radioField6SettingsCtrl)
        ' Literal 572 is Row("Custom field 7") at index 178.
        Dim lit572 As LiteralControl = Me.__BuildControl__control572()
        parser.AddParsedSubObject(lit572)
        ' Field 7's enable box is at index 179, following the same enable, Label, TextBox,
        ' Required, Encrypt, HideColumn, type and settings order.
        Dim genericField7CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField7CheckBox()
        parser.AddParsedSubObject(genericField7CheckBoxCtrl)
        Dim lit573 As LiteralControl = Me.__BuildControl__control573()
        parser.AddParsedSubObject(lit573)
        Dim genericField7LabelCtrl As Label = Me.__BuildControlGenericField7Label()
        parser.AddParsedSubObject(genericField7LabelCtrl)
        Dim lit574 As LiteralControl = Me.__BuildControl__control574()
        parser.AddParsedSubObject(lit574)
        Dim genericField7TextboxCtrl As TextBox = Me.__BuildControlGenericField7Textbox()
        parser.AddParsedSubObject(genericField7TextboxCtrl)
        Dim lit575 As LiteralControl = Me.__BuildControl__control575()
        parser.AddParsedSubObject(lit575)
        Dim genericField7RequiredCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField7RequiredCheckBox()
        parser.AddParsedSubObject(genericField7RequiredCheckBoxCtrl)
        Dim lit576 As LiteralControl = Me.__BuildControl__control576()
        parser.AddParsedSubObject(lit576)
        Dim genericField7EncryptCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField7EncryptCheckBox()
        parser.AddParsedSubObject(genericField7EncryptCheckBoxCtrl)
        Dim lit577 As LiteralControl = Me.__BuildControl__control577()
        parser.AddParsedSubObject(lit577)
        Dim genericField7HideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField7HideColumnCheckBox()
        parser.AddParsedSubObject(genericField7HideColumnCheckBoxCtrl)
        Dim lit578 As LiteralControl = Me.__BuildControl__control578()
        parser.AddParsedSubObject(lit578)
        ' Field 7's combo box is at index 191.
        Dim genField7FieldTypeCtrl As RadComboBox = Me.__BuildControlGenField7FieldType()
        parser.AddParsedSubObject(genField7FieldTypeCtrl)
        Dim lit587 As LiteralControl = Me.__BuildControl__control587()
        parser.AddParsedSubObject(lit587)
        Dim passwordField7SettingsCtrl As HtmlGenericControl = Me.__BuildControlPasswordField7Settings()
        parser.AddParsedSubObject(passwordField7SettingsCtrl)
        Dim lit597 As LiteralControl = Me.__BuildControl__control597()
        parser.AddParsedSubObject(lit597)
        Dim selectField7SettingsCtrl As HtmlGenericControl = Me.__BuildControlSelectField7Settings()
        parser.AddParsedSubObject(selectField7SettingsCtrl)
        Dim lit600 As LiteralControl = Me.__BuildControl__control600()
        parser.AddParsedSubObject(lit600)
        Dim radioField7SettingsCtrl As HtmlGenericControl = Me.__BuildControlRadioField7Settings()
        parser.AddParsedSubObject(radioField7SettingsCtrl)
        ' Literal 603 is Row("Custom field 8") at index 198.
        Dim lit603 As LiteralControl = Me.__BuildControl__control603()
        parser.AddParsedSubObject(lit603)
        ' Field 8's enable box is at index 199. Its Encrypt box follows the same pattern as every
        ' other block.
        Dim genericField8CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField8CheckBox()
        parser.AddParsedSubObject(genericField8CheckBoxCtrl)
        Dim lit604 As LiteralControl = Me.__BuildControl__control604()
        parser.AddParsedSubObject(lit604)
        Dim genericField8LabelCtrl As Label = Me.__BuildControlGenericField8Label()
        parser.AddParsedSubObject(genericField8LabelCtrl)
        Dim lit605 As LiteralControl = Me.__BuildControl__control605()
        parser.AddParsedSubObject(lit605)
        Dim genericField8TextboxCtrl As TextBox = Me.__BuildControlGenericField8Textbox()
        parser.AddParsedSubObject(genericField8TextboxCtrl)
        Dim lit606 As LiteralControl = Me.__BuildControl__control606()
        parser.AddParsedSubObject(lit606)
        Dim genericField8RequiredCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField8RequiredCheckBox()
        parser.AddParsedSubObject(genericField8RequiredCheckBoxCtrl)
        Dim lit607 As LiteralControl = Me.__BuildControl__control607()
        parser.AddParsedSubObject(lit607)
        Dim genericField8EncryptCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField8EncryptCheckBox()
        parser.AddParsedSubObject(genericField8EncryptCheckBoxCtrl)
        Dim lit608 As LiteralControl = Me.__BuildControl__control608()
        parser.AddParsedSubObject(lit608)
        Dim genericField8HideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField8HideColumnCheckBox()
        parser.AddParsedSubObject(genericField8HideColumnCheckBoxCtrl)
        Dim lit609 As LiteralControl = Me.__BuildControl__control609()
        parser.AddParsedSubObject(lit609)
        ' Field 8's combo box is at index 211.
        Dim genField8FieldTypeCtrl As RadComboBox = Me.__BuildControlGenField8FieldType()
        parser.AddParsedSubObject(genField8FieldTypeCtrl)
        Dim lit618 As LiteralControl = Me.__BuildControl__control618()
        parser.AddParsedSubObject(lit618)
        Dim passwordField8SettingsCtrl As HtmlGenericControl = Me.__BuildControlPasswordField8Settings()
        parser.AddParsedSubObject(passwordField8SettingsCtrl)
        Dim lit628 As LiteralControl = Me.__BuildControl__control628()
        parser.AddParsedSubObject(lit628)
        Dim selectField8SettingsCtrl As HtmlGenericControl = Me.__BuildControlSelectField8Settings()
        parser.AddParsedSubObject(selectField8SettingsCtrl)
        Dim lit631 As LiteralControl = Me.__BuildControl__control631()
        parser.AddParsedSubObject(lit631)
        Dim radioField8SettingsCtrl As HtmlGenericControl = Me.__BuildControlRadioField8Settings()
        parser.AddParsedSubObject(radioField8SettingsCtrl)
        ' Literal 634 is Row("Custom field 9") at index 218.
        Dim lit634 As LiteralControl = Me.__BuildControl__control634()
        parser.AddParsedSubObject(lit634)
        ' Field 9's enable box is at index 219.
        Dim genericField9CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField9CheckBox()
        parser.AddParsedSubObject(genericField9CheckBoxCtrl)
        Dim lit635 As LiteralControl = Me.__BuildControl__control635()
        parser.AddParsedSubObject(lit635)
        Dim genericField9LabelCtrl As Label = Me.__BuildControlGenericField9Label()
        parser.AddParsedSubObject(genericField9LabelCtrl)
        Dim lit636 As LiteralControl = Me.__BuildControl__control636()
        parser.AddParsedSubObject(lit636)
        Dim genericField9TextboxCtrl As TextBox = Me.__BuildControlGenericField9Textbox()
        parser.AddParsedSubObject(genericField9TextboxCtrl)
        Dim lit637 As LiteralControl = Me.__BuildControl__control637()
        parser.AddParsedSubObject(lit637)
        Dim genericField9RequiredCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField9RequiredCheckBox()
        parser.AddParsedSubObject(genericField9RequiredCheckBoxCtrl)
        Dim lit638 As LiteralControl = Me.__BuildControl__control638()
        parser.AddParsedSubObject(lit638)
        Dim genericField9EncryptCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField9EncryptCheckBox()
        parser.AddParsedSubObject(genericField9EncryptCheckBoxCtrl)
        Dim lit639 As LiteralControl = Me.__BuildControl__control639()
        parser.AddParsedSubObject(lit639)
        Dim genericField9HideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField9HideColumnCheckBox()
        parser.AddParsedSubObject(genericField9HideColumnCheckBoxCtrl)
        Dim lit640 As LiteralControl = Me.__BuildControl__control640()
        parser.AddParsedSubObject(lit640)
        ' Field 9's combo box is at index 231.
        Dim genField9FieldTypeCtrl As RadComboBox = Me.__BuildControlGenField9FieldType()
        parser.AddParsedSubObject(genField9FieldTypeCtrl)
        Dim lit649 As LiteralControl = Me.__BuildControl__control649()
        parser.AddParsedSubObject(lit649)
        Dim passwordField9SettingsCtrl As HtmlGenericControl = Me.__BuildControlPasswordField9Settings()
        parser.AddParsedSubObject(passwordField9SettingsCtrl)
        Dim lit659 As LiteralControl = Me.__BuildControl__control659()
        parser.AddParsedSubObject(lit659)
        Dim selectField9SettingsCtrl As HtmlGenericControl = Me.__BuildControlSelectField9Settings()
        parser.AddParsedSubObject(selectField9SettingsCtrl)
        Dim lit662 As LiteralControl = Me.__BuildControl__control662()
        parser.AddParsedSubObject(lit662)
        Dim radioField9SettingsCtrl As HtmlGenericControl = Me.__BuildControlRadioField9Settings()
        parser.AddParsedSubObject(radioField9SettingsCtrl)
        ' Literal 665 is Row("Custom field 10") at index 238, the last Row literal in the view.
        Dim lit665 As LiteralControl = Me.__BuildControl__control665()
        parser.AddParsedSubObject(lit665)
        ' Field 10 is the last custom block, and its enable box is at index 239. The names use the
        ' two-digit number 10, so any code that builds names from a field number has to allow for
        ' more than one digit.
        Dim genericField10CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField10CheckBox()
        parser.AddParsedSubObject(genericField10CheckBoxCtrl)
        Dim lit666 As LiteralControl = Me.__BuildControl__control666()
        parser.AddParsedSubObject(lit666)
        ' NameLabel(10) concatenates the Integer 10 into the IDs, giving GenericField10Label and
        ' an associated ID of GenericField10Textbox, which matches the TextBox built two children
        ' later.
        Dim genericField10LabelCtrl As Label = Me.__BuildControlGenericField10Label()
        parser.AddParsedSubObject(genericField10LabelCtrl)
        Dim lit667 As LiteralControl = Me.__BuildControl__control667()
        parser.AddParsedSubObject(lit667)
        Dim genericField10TextboxCtrl As TextBox = Me.__BuildControlGenericField10Textbox()
        parser.AddParsedSubObject(genericField10TextboxCtrl)
        Dim lit668 As LiteralControl = Me.__BuildControl__control668()
        parser.AddParsedSubObject(lit668)
        Dim genericField10RequiredCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField10RequiredCheckBox()
        parser.AddParsedSubObject(genericField10RequiredCheckBoxCtrl)
        Dim lit669 As LiteralControl = Me.__BuildControl__control669()
        parser.AddParsedSubObject(lit669)
        Dim genericField10EncryptCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField10EncryptCheckBox()
        parser.AddParsedSubObject(genericField10EncryptCheckBoxCtrl)
        Dim lit670 As LiteralControl = Me.__BuildControl__control670()
        parser.AddParsedSubObject(lit670)
        Dim genericField10HideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField10HideColumnCheckBox()
        parser.AddParsedSubObject(genericField10HideColumnCheckBoxCtrl)
        Dim lit671 As LiteralControl = Me.__BuildControl__control671()
        parser.AddParsedSubObject(lit671)
        ' Field 10's type combo box is at index 251, the same 12-step offset from the enable box
        ' as in every other block.
        Dim genField10FieldTypeCtrl As RadComboBox = Me.__BuildControlGenField10FieldType()
        parser.AddParsedSubObject(genField10FieldTypeCtrl)
        Dim lit680 As LiteralControl = Me.__BuildControl__control680()
        parser.AddParsedSubObject(lit680)
        Dim passwordField10SettingsCtrl As HtmlGenericControl = Me.__BuildControlPasswordField10Settings()
        parser.AddParsedSubObject(passwordField10SettingsCtrl)
        Dim lit690 As LiteralControl = Me.__BuildControl__control690()
        parser.AddParsedSubObject(lit690)
        Dim selectField10SettingsCtrl As HtmlGenericControl = Me.__BuildControlSelectField10Settings()
        parser.AddParsedSubObject(selectField10SettingsCtrl)
        Dim lit693 As LiteralControl = Me.__BuildControl__control693()
        parser.AddParsedSubObject(lit693)
        ' Field 10's radio settings container is the last server control, at index 257.
        Dim radioField10SettingsCtrl As HtmlGenericControl = Me.__BuildControlRadioField10Settings()
        parser.AddParsedSubObject(radioField10SettingsCtrl)
        ' Literal 696 closes the markup after field 10. It is the 259th and final child, at index
        ' 258, and the total is 2 + 27 × 2 + 2 + 10 × 20 + 1 = 259.
        Dim lit696 As LiteralControl = Me.__BuildControl__control696()
        parser.AddParsedSubObject(lit696)

        ' The trace hook receives the finished view as the first element of an array, together
        ' with fixed values that this method passes through unchanged. It runs only after every
        ' child is in place, so it always sees the complete subtree.
        Me.__PageInspector_SetTraceData(New Object() {view, Nothing, 93530, 66917, False})
        ' The populated view goes back to the caller. This method never adds the view to a parent,
        ' so it joins the page's control tree only where the caller places it, even though
        ' CustomizeFieldsPage already refers to it.
        Return view
    End Function

    ' The page's own path, against which its controls resolve their ~/ addresses.
    Public Sub New()
        ' The constructor runs before FrameworkInitialize, so the path is set before any control
        ' is built and every control sees it from creation. The string is a fixed app-relative
        ' literal; if the page's markup file moves, this value has to move with it.
        Me.AppRelativeVirtualPath = "~/passwords/templates/add.aspx"
    End Sub

    ' What starts the page: its control tree is the html skeleton around one server form that holds the view.
    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The inherited setup runs before the tree is built, so whatever it prepares is in place
        ' before any control of this page exists.
        MyBase.FrameworkInitialize()
        ' The page itself is the root accessor. Its children end up as exactly three: the opening
        ' literal, the form and the closing literal, at indices 0, 1 and 2.
        Dim parser As IParserAccessor = Me
        ' The head is plain text inside a LiteralControl, not a server HtmlHead. Page.Header
        ' therefore stays Nothing, and the title Add template can only be changed by editing this
        ' string.
        parser.AddParsedSubObject(New LiteralControl("<!DOCTYPE html>" & vbCrLf & "<html><head><title>Add template</title></head><body>" & vbCrLf))
        ' An HtmlForm renders as a post form aimed back at this page, so the check boxes,
        ' TextBoxes and combo boxes inside the view post their values to it. ASP.NET lets only one
        ' server form render per page, so any further input controls have to go inside this form.
        Dim form As New HtmlForm
        ' The form's ID is a fixed literal, like the view's, so the form keeps the same identity
        ' on every request.
        form.ID = "form1"
        ' The build method runs here once per page instance, which meets its rule of one call per
        ' page build. Its view becomes the form's only child. The cast is needed because
        ' AddParsedSubObject on another control is reachable only through the IParserAccessor
        ' interface.
        CType(form, IParserAccessor).AddParsedSubObject(Me.__BuildControlCustomizeFieldsPage())
        ' The form joins the page only after it already holds the complete view. The whole
        ' 259-child subtree therefore enters the page tree in one step.
        parser.AddParsedSubObject(form)
        ' The closing literal ends the body and html elements that the first literal opened. It is
        ' the page's third and last child, so it renders after the form.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body></html>" & vbCrLf))
    End Sub

    ' Hands the page's trace what the page inspector is given: the view's ID, type and child count, then
    ' the other values as they come.
    Private Sub __PageInspector_SetTraceData(ByVal data As Object())
        ' The first array element must be a Control. A Nothing there makes view.ID fail, another
        ' type makes CType throw InvalidCastException, and an empty array throws
        ' IndexOutOfRangeException. The build method always passes its finished view in this slot.
        Dim view As Control = CType(data(0), Control)
        ' Skip(1) drops the view, and If(value, "Nothing") turns each Nothing into the text
        ' Nothing so that String.Join prints it. For the build method's array, the values become
        ' Nothing, 93530, 66917 and False, in that order.
        Dim values = data.Skip(1).Select(Function(value) If(value, "Nothing"))
        ' For the build method's call the message reads CustomizeFieldsPage
        ' (Telerik.Web.UI.RadPageView) with 259 children; Nothing, 93530, 66917, False under the
        ' PageInspector category. TraceContext keeps it only while tracing is enabled for the
        ' request.
        Me.Trace.Write("PageInspector", String.Format("{0} ({1}) with {2} children; {3}", view.ID, view.GetType().FullName, view.Controls.Count, String.Join(", ", values)))
    End Sub

    ' The markup between the controls: a cell's end and the next cell's start, and a row of its own for
    ' each field.
    Private Const Cell As String = "</td><td>"

    ''' <summary>
    ''' Row closes the open cell and row, then writes a new row with the caption in its first cell
    ''' and leaves the second cell open. For example, Row("Notes") gives &lt;/td&gt;&lt;/tr&gt;, a
    ''' line break, then &lt;tr&gt;&lt;td&gt;Notes&lt;/td&gt;&lt;td&gt;. The caption goes into the
    ''' markup exactly as given, with no encoding.
    ''' </summary>
    Private Shared Function Row(ByVal name As String) As String
        Return "</td></tr>" & vbCrLf & "<tr><td>" & name & "</td><td>"
    End Function

    ' Each server control of the view: the stylesheet skin is applied first, then the ID its builder names.
    Private Function Make(Of T As {Control, New})(ByVal id As String) As T
        ' The Control and New constraints let one helper create every kind of server control in
        ' the view: CheckBox, Label, TextBox, Image, RadComboBox and HtmlGenericControl.
        Dim ctrl As New T
        ' The skin is applied before the ID, the same order the build method uses for the view. A
        ' value set after this call, here the ID and whatever the calling helper sets next, wins
        ' over a skin value for the same property.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Make never checks for duplicates. Each builder passes a distinct ID, and two children of
        ' the same naming container with one ID make ASP.NET raise an error once it indexes that
        ' container's IDs.
        ctrl.ID = id
        Return ctrl
    End Function

    ''' <summary>
    ''' Both heading images come from this helper. Changing the ImageUrl here changes HintImage and
    ''' Image18 together.
    ''' </summary>
    Private Function PlaceholderImage(ByVal id As String) As Image
        Dim image = Make(Of Image)(id)
        ' The URL starts with ~/, so ASP.NET resolves it from the application root rather than
        ' from the folder the page sits in.
        image.ImageUrl = "~/images/hint.png"
        Return image
    End Function

    ''' <summary>
    ''' NameLabel builds the label's own ID and its target ID from the same field number. One
    ''' argument keeps the pair in step: NameLabel(4) gives GenericField4Label pointing at
    ''' GenericField4Textbox.
    ''' </summary>
    Private Function NameLabel(ByVal field As Integer) As Label
        Dim label = Make(Of Label)("GenericField" & field & "Label")
        ' Every custom block gets the same caption, Name. The blocks differ only in their IDs and
        ' in the caption text of their Row literal.
        label.Text = "Name"
        ' With AssociatedControlID set, the Label renders as an HTML label element whose for
        ' attribute holds the client ID of the matching TextBox. If no control with that ID exists
        ' in the label's naming container when it renders, ASP.NET throws.
        label.AssociatedControlID = "GenericField" & field & "Textbox"
        Return label
    End Function

    ' The field types a custom field can take; each but text has its settings container.
    Private Function FieldTypes(ByVal id As String) As RadComboBox
        ' The combo box is created through Make, so it gets the same skin-then-ID treatment as
        ' every other server control here before any items are added.
        Dim combo = Make(Of RadComboBox)(id)
        ' Items are added in this fixed order, which gives them indexes 0 to 3: Text, Password,
        ' Select, Radio.
        For Each kind In {"Text", "Password", "Select", "Radio"}
            ' Each item's text is the word as written and its value is the word lowered with the
            ' invariant culture. Password becomes password, so the values stay the same whatever
            ' culture the server runs under.
            combo.Items.Add(New RadComboBoxItem(kind, kind.ToLowerInvariant()))
        Next
        Return combo
    End Function

    ''' <summary>
    ''' Each custom block gets three of these containers, one each for the password, select and
    ''' radio types. The text type has none.
    ''' </summary>
    Private Function SettingsDiv(ByVal id As String) As HtmlGenericControl
        Dim div = Make(Of HtmlGenericControl)(id)
        ' HtmlGenericControl renders as a span when no tag is given, so setting TagName to div is
        ' what makes each container a block element in the Settings cell.
        div.TagName = "div"
        Return div
    End Function

    ''' <summary>
    ''' Literal 357 opens the standard table and its heading row. It ends inside the open heading
    ''' cell after the words Standard fields and a trailing space, so HintImage renders in that
    ''' heading one space after the text.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control357() As LiteralControl
        Return New LiteralControl("<table>" & vbCrLf & "<tr><th colspan=""4"">Standard fields ")
    End Function
    ''' <summary>
    ''' This builder chooses only the ID. PlaceholderImage supplies the skin and the ImageUrl, which
    ''' HintImage shares with Image18.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlHintImage() As Image
        Return PlaceholderImage("HintImage")
    End Function
    ''' <summary>
    ''' The header row written here has four th cells. Each standard row below fills four td cells:
    ''' the caption cell from the literal, then the Show, Required and Hide column cells.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control358() As LiteralControl
        Return New LiteralControl("</th></tr>" & vbCrLf & "<tr><th>Field</th><th>Show</th><th>Required</th><th>Hide column</th></tr>" & vbCrLf & "<tr><td>Title</td><td>")
    End Function
    ''' <summary>
    ''' Make gives each standard box only a skin and an ID. Nothing here sets Checked or Text, so
    ''' unless a skin or later page code sets them, the box starts unchecked and has no caption of
    ''' its own.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlTitleCheckBox() As CheckBox
        Return Make(Of CheckBox)("TitleCheckBox")
    End Function
    ''' <summary>
    ''' Each Cell literal is a new LiteralControl carrying the shared Cell string, so all cell
    ''' boundaries are defined once in that constant.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control359() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' This builder is the only place the ID TitleRequiredCheckBox is written. Renaming it here
    ''' changes the name that any lookup by ID must use.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlTitleRequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("TitleRequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control360() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' The HideColumn box ID follows the same FieldHideColumnCheckBox pattern as the other eight
    ''' standard fields.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlTitleHideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("TitleHideColumnCheckBox")
    End Function
    ''' <summary>
    ''' Row("User name") closes the Title row and opens the User name row. The caption goes into the
    ''' first cell exactly as given.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control361() As LiteralControl
        Return New LiteralControl(Row("User name"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlUserNameCheckBox() As CheckBox
        Return Make(Of CheckBox)("UserNameCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control362() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlUserNameRequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("UserNameRequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control363() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlUserNameHideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("UserNameHideColumnCheckBox")
    End Function
    ''' <summary>
    ''' Row("Description") closes the User name row and writes the Description caption cell, leaving
    ''' its Show cell open.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control364() As LiteralControl
        Return New LiteralControl(Row("Description"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlDescriptionCheckBox() As CheckBox
        Return Make(Of CheckBox)("DescriptionCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control365() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlDescriptionRequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("DescriptionRequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control366() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlDescriptionHideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("DescriptionHideColumnCheckBox")
    End Function
    ''' <summary>
    ''' Row("Account type") opens the fourth standard row.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control367() As LiteralControl
        Return New LiteralControl(Row("Account type"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlAccountTypeCheckBox() As CheckBox
        Return Make(Of CheckBox)("AccountTypeCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control368() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlAccountTypeRequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("AccountTypeRequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control369() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlAccountTypeHideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("AccountTypeHideColumnCheckBox")
    End Function
    ''' <summary>
    ''' Row("URL") opens the fifth standard row. The caption uses the same upper-case spelling as
    ''' the IDs of its three boxes.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control370() As LiteralControl
        Return New LiteralControl(Row("URL"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlURLCheckBox() As CheckBox
        Return Make(Of CheckBox)("URLCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control371() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlURLRequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("URLRequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control372() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlURLHideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("URLHideColumnCheckBox")
    End Function
    ''' <summary>
    ''' Row("Password") opens the sixth standard row.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control373() As LiteralControl
        Return New LiteralControl(Row("Password"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordCheckBox() As CheckBox
        Return Make(Of CheckBox)("PasswordCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control374() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordRequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("PasswordRequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control375() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordHideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("PasswordHideColumnCheckBox")
    End Function
    ''' <summary>
    ''' Row("Password strength") opens the seventh standard row, which has its own three boxes
    ''' separate from the Password row.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control376() As LiteralControl
        Return New LiteralControl(Row("Password strength"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordStrengthCheckBox() As CheckBox
        Return Make(Of CheckBox)("PasswordStrengthCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control377() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordStrengthRequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("PasswordStrengthRequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control378() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordStrengthHideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("PasswordStrengthHideColumnCheckBox")
    End Function
    ''' <summary>
    ''' Row("Expiry date") opens the eighth standard row.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control379() As LiteralControl
        Return New LiteralControl(Row("Expiry date"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlExpiryDateCheckBox() As CheckBox
        Return Make(Of CheckBox)("ExpiryDateCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control380() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlExpiryDateRequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("ExpiryDateRequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control381() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlExpiryDateHideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("ExpiryDateHideColumnCheckBox")
    End Function
    ''' <summary>
    ''' Row("Notes") opens the ninth and last standard row.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control382() As LiteralControl
        Return New LiteralControl(Row("Notes"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlNotesCheckBox() As CheckBox
        Return Make(Of CheckBox)("NotesCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control383() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlNotesRequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("NotesRequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control384() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlNotesHideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("NotesHideColumnCheckBox")
    End Function
    ''' <summary>
    ''' Literal 385 closes the last standard cell, row and table, then opens the custom table with a
    ''' heading cell spanning eight columns. The colspan matches the eight th cells that literal 386
    ''' writes.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control385() As LiteralControl
        Return New LiteralControl("</td></tr></table>" & vbCrLf & "<table>" & vbCrLf & "<tr><th colspan=""8"">Custom fields ")
    End Function
    ''' <summary>
    ''' Image18 is made the same way as HintImage. Only its ID differs, so both headings show the
    ''' same image.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlImage18() As Image
        Return PlaceholderImage("Image18")
    End Function
    ''' <summary>
    ''' Literal 386 writes the eight custom column headers and opens the row for Custom field 1,
    ''' ending inside its open Use cell.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control386() As LiteralControl
        Return New LiteralControl("</th></tr>" & vbCrLf & "<tr><th>Field</th><th>Use</th><th>Name</th><th>Required</th><th>Encrypt</th><th>Hide column</th><th>Type</th><th>Settings</th></tr>" & vbCrLf & "<tr><td>Custom field 1</td><td>")
    End Function
    ''' <summary>
    ''' Field 1's enable box, like every custom check box, gets only a skin and an ID from Make.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField1CheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField1CheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control387() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' All ten custom label builders delegate to NameLabel with their own field number, so the Name
    ''' caption and the label-to-TextBox link are defined in one place.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField1Label() As Label
        Return NameLabel(1)
    End Function
    ''' <summary>
    ''' This literal is a single space, so the Label and TextBox sit side by side in one Name cell.
    ''' The literal after the TextBox in each block is Cell.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control388() As LiteralControl
        Return New LiteralControl(" ")
    End Function
    ''' <summary>
    ''' The TextBox ID has to equal the associated ID that NameLabel(1) builds; otherwise the
    ''' label's lookup fails when it renders.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField1Textbox() As TextBox
        Return Make(Of TextBox)("GenericField1Textbox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control389() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField1RequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField1RequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control390() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField1EncryptCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField1EncryptCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control391() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField1HideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField1HideColumnCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control392() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' Each custom type box is built by FieldTypes, so all ten combo boxes list the same four items
    ''' with the same lower-case values.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenField1FieldType() As RadComboBox
        Return FieldTypes("GenField1FieldType")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control401() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' SettingsDiv gives the container the div tag and adds no content, so it renders as an empty
    ''' div with its ID.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordField1Settings() As HtmlGenericControl
        Return SettingsDiv("PasswordField1Settings")
    End Function
    ''' <summary>
    ''' A bare line break keeps the next container in the same Settings cell. Only a Cell or Row
    ''' literal would move the output to a new cell.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control411() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlSelectField1Settings() As HtmlGenericControl
        Return SettingsDiv("SelectField1Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control414() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlRadioField1Settings() As HtmlGenericControl
        Return SettingsDiv("RadioField1Settings")
    End Function
    ''' <summary>
    ''' Row("Custom field 2") closes field 1's Settings cell and row. Each custom Row caption
    ''' carries the block's number as text.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control417() As LiteralControl
        Return New LiteralControl(Row("Custom field 2"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField2CheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField2CheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control418() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' The argument 2 must match this block's number so that the label points at
    ''' GenericField2Textbox.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField2Label() As Label
        Return NameLabel(2)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control419() As LiteralControl
        Return New LiteralControl(" ")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField2Textbox() As TextBox
        Return Make(Of TextBox)("GenericField2Textbox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control420() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField2RequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField2RequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control421() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField2EncryptCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField2EncryptCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control422() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField2HideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField2HideColumnCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control423() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' The combo ID uses the GenField prefix, while the TextBox and check boxes of the same block
    ''' use GenericField.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenField2FieldType() As RadComboBox
        Return FieldTypes("GenField2FieldType")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control432() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordField2Settings() As HtmlGenericControl
        Return SettingsDiv("PasswordField2Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control442() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlSelectField2Settings() As HtmlGenericControl
        Return SettingsDiv("SelectField2Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control445() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlRadioField2Settings() As HtmlGenericControl
        Return SettingsDiv("RadioField2Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control448() As LiteralControl
        ' Row("Custom field 3") opens the third custom row.
        Return New LiteralControl(Row("Custom field 3"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField3CheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField3CheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control449() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' NameLabel(3) links this label to GenericField3Textbox.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField3Label() As Label
        Return NameLabel(3)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control450() As LiteralControl
        Return New LiteralControl(" ")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField3Textbox() As TextBox
        Return Make(Of TextBox)("GenericField3Textbox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control451() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField3RequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField3RequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control452() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField3EncryptCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField3EncryptCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control453() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField3HideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField3HideColumnCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control454() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenField3FieldType() As RadComboBox
        Return FieldTypes("GenField3FieldType")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control463() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordField3Settings() As HtmlGenericControl
        Return SettingsDiv("PasswordField3Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control473() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlSelectField3Settings() As HtmlGenericControl
        Return SettingsDiv("SelectField3Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control476() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlRadioField3Settings() As HtmlGenericControl
        Return SettingsDiv("RadioField3Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control479() As LiteralControl
        ' Row("Custom field 4") opens the fourth custom row.
        Return New LiteralControl(Row("Custom field 4"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField4CheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField4CheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control480() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' NameLabel(4) links this label to GenericField4Textbox.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField4Label() As Label
        Return NameLabel(4)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control481() As LiteralControl
        Return New LiteralControl(" ")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField4Textbox() As TextBox
        Return Make(Of TextBox)("GenericField4Textbox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control482() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField4RequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField4RequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control483() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField4EncryptCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField4EncryptCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control484() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField4HideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField4HideColumnCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control485() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenField4FieldType() As RadComboBox
        Return FieldTypes("GenField4FieldType")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control494() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordField4Settings() As HtmlGenericControl
        Return SettingsDiv("PasswordField4Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control504() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlSelectField4Settings() As HtmlGenericControl
        Return SettingsDiv("SelectField4Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control507() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlRadioField4Settings() As HtmlGenericControl
        Return SettingsDiv("RadioField4Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control510() As LiteralControl
        ' Row("Custom field 5") opens the fifth custom row.
        Return New LiteralControl(Row("Custom field 5"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField5CheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField5CheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control511() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' NameLabel(5) links this label to GenericField5Textbox.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField5Label() As Label
        Return NameLabel(5)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control512() As LiteralControl
        Return New LiteralControl(" ")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField5Textbox() As TextBox
        Return Make(Of TextBox)("GenericField5Textbox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control513() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField5RequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField5RequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control514() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField5EncryptCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField5EncryptCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control515() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField5HideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField5HideColumnCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control516() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenField5FieldType() As RadComboBox
        Return FieldTypes("GenField5FieldType")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control525() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordField5Settings() As HtmlGenericControl
        Return SettingsDiv("PasswordField5Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control535() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlSelectField5Settings() As HtmlGenericControl
        Return SettingsDiv("SelectField5Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control538() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlRadioField5Settings() As HtmlGenericControl
        Return SettingsDiv("RadioField5Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control541() As LiteralControl
        ' Row("Custom field 6") opens the sixth custom row.
        Return New LiteralControl(Row("Custom field 6"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField6CheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField6CheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control542() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' NameLabel(6) links this label to GenericField6Textbox.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField6Label() As Label
        Return NameLabel(6)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control543() As LiteralControl
        Return New LiteralControl(" ")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField6Textbox() As TextBox
        Return Make(Of TextBox)("GenericField6Textbox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control544() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField6RequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField6RequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control545() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField6EncryptCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField6EncryptCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control546() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField6HideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField6HideColumnCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control547() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenField6FieldType() As RadComboBox
        Return FieldTypes("GenField6FieldType")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control556() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordField6Settings() As HtmlGenericControl
        Return SettingsDiv("PasswordField6Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control566() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlSelectField6Settings() As HtmlGenericControl
        Return SettingsDiv("SelectField6Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control569() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlRadioField6Settings() As HtmlGenericControl
        Return SettingsDiv("RadioField6Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control572() As LiteralControl
        ' Row("Custom field 7") opens the seventh custom row.
        Return New LiteralControl(Row("Custom field 7"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField7CheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField7CheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control573() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' NameLabel(7) links this label to GenericField7Textbox.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField7Label() As Label
        Return NameLabel(7)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control574() As LiteralControl
        Return New LiteralControl(" ")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField7Textbox() As TextBox
        Return Make(Of TextBox)("GenericField7Textbox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control575() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField7RequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField7RequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control576() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField7EncryptCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField7EncryptCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control577() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField7HideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField7HideColumnCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control578() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenField7FieldType() As RadComboBox
        Return FieldTypes("GenField7FieldType")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control587() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordField7Settings() As HtmlGenericControl
        Return SettingsDiv("PasswordField7Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control597() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlSelectField7Settings() As HtmlGenericControl
        Return SettingsDiv("SelectField7Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control600() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlRadioField7Settings() As HtmlGenericControl
        Return SettingsDiv("RadioField7Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control603() As LiteralControl
        ' Row("Custom field 8") opens the eighth custom row.
        Return New LiteralControl(Row("Custom field 8"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField8CheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField8CheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control604() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' NameLabel(8) links this label to GenericField8Textbox.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField8Label() As Label
        Return NameLabel(8)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control605() As LiteralControl
        Return New LiteralControl(" ")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField8Textbox() As TextBox
        Return Make(Of TextBox)("GenericField8Textbox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control606() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField8RequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField8RequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control607() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField8EncryptCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField8EncryptCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control608() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField8HideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField8HideColumnCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control609() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenField8FieldType() As RadComboBox
        Return FieldTypes("GenField8FieldType")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control618() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordField8Settings() As HtmlGenericControl
        Return SettingsDiv("PasswordField8Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control628() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlSelectField8Settings() As HtmlGenericControl
        Return SettingsDiv("SelectField8Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control631() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlRadioField8Settings() As HtmlGenericControl
        Return SettingsDiv("RadioField8Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control634() As LiteralControl
        ' Row("Custom field 9") opens the ninth custom row.
        Return New LiteralControl(Row("Custom field 9"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField9CheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField9CheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control635() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' NameLabel(9) links this label to GenericField9Textbox.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField9Label() As Label
        Return NameLabel(9)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control636() As LiteralControl
        Return New LiteralControl(" ")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField9Textbox() As TextBox
        Return Make(Of TextBox)("GenericField9Textbox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control637() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField9RequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField9RequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control638() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField9EncryptCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField9EncryptCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control639() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField9HideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField9HideColumnCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control640() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenField9FieldType() As RadComboBox
        Return FieldTypes("GenField9FieldType")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control649() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordField9Settings() As HtmlGenericControl
        Return SettingsDiv("PasswordField9Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control659() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlSelectField9Settings() As HtmlGenericControl
        Return SettingsDiv("SelectField9Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control662() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlRadioField9Settings() As HtmlGenericControl
        Return SettingsDiv("RadioField9Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control665() As LiteralControl
        ' Row("Custom field 10") opens the last custom row. Its caption has a two-digit number,
        ' like the IDs in this block.
        Return New LiteralControl(Row("Custom field 10"))
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField10CheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField10CheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control666() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' NameLabel(10) builds the IDs GenericField10Label and GenericField10Textbox from the Integer
    ''' argument.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField10Label() As Label
        Return NameLabel(10)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control667() As LiteralControl
        Return New LiteralControl(" ")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField10Textbox() As TextBox
        Return Make(Of TextBox)("GenericField10Textbox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control668() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField10RequiredCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField10RequiredCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control669() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField10EncryptCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField10EncryptCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control670() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlGenericField10HideColumnCheckBox() As CheckBox
        Return Make(Of CheckBox)("GenericField10HideColumnCheckBox")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control671() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    ''' <summary>
    ''' FieldTypes gives field 10's combo box the same four items as the other nine.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlGenField10FieldType() As RadComboBox
        Return FieldTypes("GenField10FieldType")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control680() As LiteralControl
        Return New LiteralControl(Cell)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlPasswordField10Settings() As HtmlGenericControl
        Return SettingsDiv("PasswordField10Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control690() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControlSelectField10Settings() As HtmlGenericControl
        Return SettingsDiv("SelectField10Settings")
    End Function
    <DebuggerNonUserCode()> Private Function __BuildControl__control693() As LiteralControl
        Return New LiteralControl(vbCrLf)
    End Function
    ''' <summary>
    ''' The radio container is the final server control in the view. It still sits in the open
    ''' Settings cell of the Custom field 10 row.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControlRadioField10Settings() As HtmlGenericControl
        Return SettingsDiv("RadioField10Settings")
    End Function
    ''' <summary>
    ''' The closing literal ends the last cell, row and custom table without calling Row, because no
    ''' further row follows. A new custom field would go before this literal, as a Row literal and a
    ''' full block.
    ''' </summary>
    <DebuggerNonUserCode()> Private Function __BuildControl__control696() As LiteralControl
        Return New LiteralControl("</td></tr></table>" & vbCrLf)
    End Function
End Class
End Namespace
