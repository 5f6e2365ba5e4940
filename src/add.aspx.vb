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
        Dim default_ctrl As New Telerik.Web.UI.RadPageView
        ' The field is set before any child is built. CustomizeFieldsPage therefore already refers
        ' to this exact instance while the child builders run, and later page code that reads the
        ' field gets the same object that is returned below.
        Me.CustomizeFieldsPage = default_ctrl
        ' The stylesheet-theme skin is applied first so that anything assigned afterwards, such as
        ' the ID on the next line, overrides a skin value for the same property. If this call
        ' moved below the property assignments, the skin could overwrite them.
        default_ctrl.ApplyStyleSheetSkin(Me)
        ' The ID is a fixed literal, so the view has the same identity on every request and
        ' FindControl lookups by this name keep working. It must stay unique among the view's
        ' siblings.
        default_ctrl.ID = "CustomizeFieldsPage"
        ' The view's content alternates between LiteralControl instances and server controls. Each
        ' literal carries the static HTML that sits before the next control, and the numbers in
        ' the literal names are only identifiers. The order of the calls alone decides where each
        ' piece renders, and gaps in the numbering have no meaning for that order.
        Dim lit357 As LiteralControl = Me.__BuildControl__control357()
        ' The view is cast to IParserAccessor once, and every child goes through the same
        ' accessor. AddParsedSubObject is the entry point the page parser uses for nested content,
        ' and the base Control implementation appends the object to the child collection.
        Dim parser As IParserAccessor = default_ctrl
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
        Dim lit358 As LiteralControl = Me.__BuildControl__control358()
        parser.AddParsedSubObject(lit358)
        ' Each standard field gets a fixed triple: a show check box, a Required check box and a
        ' HideColumn check box, each preceded by its own literal. Title is first, and its show box
        ' lands at child index 3 after literals 357 and 358 and the hint image.
        Dim titleCheckBoxCtrl As CheckBox = Me.__BuildControlTitleCheckBox()
        parser.AddParsedSubObject(titleCheckBoxCtrl)
        Dim lit359 As LiteralControl = Me.__BuildControl__control359()
        parser.AddParsedSubObject(lit359)
        ' This method sets no link between the Required box and the show box before it. Any rule
        ' that a required field must also be shown is not enforced at this point.
        Dim titleRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlTitleRequiredCheckBox()
        parser.AddParsedSubObject(titleRequiredCheckBoxCtrl)
        Dim lit360 As LiteralControl = Me.__BuildControl__control360()
        parser.AddParsedSubObject(lit360)
        ' HideColumn closes Title's triple. The literal that follows opens the User name triple,
        ' so a new standard field has to be added as three literal-and-check-box pairs in this
        ' same order.
        Dim titleHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlTitleHideColumnCheckBox()
        parser.AddParsedSubObject(titleHideColumnCheckBoxCtrl)
        Dim lit361 As LiteralControl = Me.__BuildControl__control361()
        parser.AddParsedSubObject(lit361)
        ' User name repeats the Title pattern exactly. With two children per pair and three pairs
        ' per field, each standard field takes six children, so this show box sits at index 3 + 6
        ' = 9.
        Dim userNameCheckBoxCtrl As CheckBox = Me.__BuildControlUserNameCheckBox()
        parser.AddParsedSubObject(userNameCheckBoxCtrl)
        Dim lit362 As LiteralControl = Me.__BuildControl__control362()
        parser.AddParsedSubObject(lit362)
        Dim userNameRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlUserNameRequiredCheckBox()
        parser.AddParsedSubObject(userNameRequiredCheckBoxCtrl)
        Dim lit363 As LiteralControl = Me.__BuildControl__control363()
        parser.AddParsedSubObject(lit363)
        Dim userNameHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlUserNameHideColumnCheckBox()
        parser.AddParsedSubObject(userNameHideColumnCheckBoxCtrl)
        Dim lit364 As LiteralControl = Me.__BuildControl__control364()
        parser.AddParsedSubObject(lit364)
        ' Description's show box is at index 15, which is six past User name's. An extra standard
        ' field inserted above it would push this and every later index up by six.
        Dim descriptionCheckBoxCtrl As CheckBox = Me.__BuildControlDescriptionCheckBox()
        parser.AddParsedSubObject(descriptionCheckBoxCtrl)
        Dim lit365 As LiteralControl = Me.__BuildControl__control365()
        parser.AddParsedSubObject(lit365)
        Dim descriptionRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlDescriptionRequiredCheckBox()
        parser.AddParsedSubObject(descriptionRequiredCheckBoxCtrl)
        Dim lit366 As LiteralControl = Me.__BuildControl__control366()
        parser.AddParsedSubObject(lit366)
        Dim descriptionHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlDescriptionHideColumnCheckBox()
        parser.AddParsedSubObject(descriptionHideColumnCheckBoxCtrl)
        Dim lit367 As LiteralControl = Me.__BuildControl__control367()
        parser.AddParsedSubObject(lit367)
        ' Account type keeps the same three boxes. The naming pattern NameCheckBox,
        ' NameRequiredCheckBox and NameHideColumnCheckBox holds for all nine standard fields, and
        ' code that looks the boxes up by name relies on it.
        Dim accountTypeCheckBoxCtrl As CheckBox = Me.__BuildControlAccountTypeCheckBox()
        parser.AddParsedSubObject(accountTypeCheckBoxCtrl)
        Dim lit368 As LiteralControl = Me.__BuildControl__control368()
        parser.AddParsedSubObject(lit368)
        Dim accountTypeRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlAccountTypeRequiredCheckBox()
        parser.AddParsedSubObject(accountTypeRequiredCheckBoxCtrl)
        Dim lit369 As LiteralControl = Me.__BuildControl__control369()
        parser.AddParsedSubObject(lit369)
        Dim accountTypeHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlAccountTypeHideColumnCheckBox()
        parser.AddParsedSubObject(accountTypeHideColumnCheckBoxCtrl)
        Dim lit370 As LiteralControl = Me.__BuildControl__control370()
        parser.AddParsedSubObject(lit370)
        ' The builder names spell URL in upper case, while the local variables use url. Both refer
        ' to the same three controls, and any code that finds them by ID has to use the spelling
        ' their builders assign.
        Dim urlCheckBoxCtrl As CheckBox = Me.__BuildControlURLCheckBox()
        parser.AddParsedSubObject(urlCheckBoxCtrl)
        Dim lit371 As LiteralControl = Me.__BuildControl__control371()
        parser.AddParsedSubObject(lit371)
        Dim urlRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlURLRequiredCheckBox()
        parser.AddParsedSubObject(urlRequiredCheckBoxCtrl)
        Dim lit372 As LiteralControl = Me.__BuildControl__control372()
        parser.AddParsedSubObject(lit372)
        Dim urlHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlURLHideColumnCheckBox()
        parser.AddParsedSubObject(urlHideColumnCheckBoxCtrl)
        Dim lit373 As LiteralControl = Me.__BuildControl__control373()
        parser.AddParsedSubObject(lit373)
        ' Password and the PasswordStrength field that follows are separate standard fields, each
        ' with a full triple of its own. Strength can therefore be shown, required or hidden
        ' independently of the password itself.
        Dim passwordCheckBoxCtrl As CheckBox = Me.__BuildControlPasswordCheckBox()
        parser.AddParsedSubObject(passwordCheckBoxCtrl)
        Dim lit374 As LiteralControl = Me.__BuildControl__control374()
        parser.AddParsedSubObject(lit374)
        Dim passwordRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlPasswordRequiredCheckBox()
        parser.AddParsedSubObject(passwordRequiredCheckBoxCtrl)
        Dim lit375 As LiteralControl = Me.__BuildControl__control375()
        parser.AddParsedSubObject(lit375)
        Dim passwordHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlPasswordHideColumnCheckBox()
        parser.AddParsedSubObject(passwordHideColumnCheckBoxCtrl)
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
        Dim lit382 As LiteralControl = Me.__BuildControl__control382()
        parser.AddParsedSubObject(lit382)
        ' Notes closes the standard run. Its HideColumn box, built a few lines below, is the 27th
        ' standard check box (9 fields × 3) and sits at index 55.
        Dim notesCheckBoxCtrl As CheckBox = Me.__BuildControlNotesCheckBox()
        parser.AddParsedSubObject(notesCheckBoxCtrl)
        Dim lit383 As LiteralControl = Me.__BuildControl__control383()
        parser.AddParsedSubObject(lit383)
        Dim notesRequiredCheckBoxCtrl As CheckBox = Me.__BuildControlNotesRequiredCheckBox()
        parser.AddParsedSubObject(notesRequiredCheckBoxCtrl)
        Dim lit384 As LiteralControl = Me.__BuildControl__control384()
        parser.AddParsedSubObject(lit384)
        Dim notesHideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlNotesHideColumnCheckBox()
        parser.AddParsedSubObject(notesHideColumnCheckBoxCtrl)
        ' Literal 385 closes the standard-field markup and is child 56.
        Dim lit385 As LiteralControl = Me.__BuildControl__control385()
        parser.AddParsedSubObject(lit385)
        ' Image18 is child 57 and starts the custom-field section. It is the second image in the
        ' view after HintImage and is placed the same way.
        Dim image18Ctrl As Image = Me.__BuildControlImage18()
        parser.AddParsedSubObject(image18Ctrl)
        Dim lit386 As LiteralControl = Me.__BuildControl__control386()
        parser.AddParsedSubObject(lit386)
        ' Custom fields repeat one block per field, fields 1 to 10. A block holds ten controls: an
        ' enable check box, a Label, a TextBox, Required, Encrypt and HideColumn check boxes, the
        ' field-type RadComboBox, and password, select and radio settings containers, each
        ' preceded by a literal. That makes 20 children per block, and field 1's enable box is at
        ' index 59.
        Dim genericField1CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField1CheckBox()
        parser.AddParsedSubObject(genericField1CheckBoxCtrl)
        Dim lit387 As LiteralControl = Me.__BuildControl__control387()
        parser.AddParsedSubObject(lit387)
        ' The Label and the TextBox after it are separate server controls. One can change without
        ' the other, and both are found by their field-numbered names.
        Dim genericField1LabelCtrl As Label = Me.__BuildControlGenericField1Label()
        parser.AddParsedSubObject(genericField1LabelCtrl)
        Dim lit388 As LiteralControl = Me.__BuildControl__control388()
        parser.AddParsedSubObject(lit388)
        ' The TextBox is the only free-text input in each custom block; every other input in the
        ' block is a check box or the combo box.
        Dim genericField1TextboxCtrl As TextBox = Me.__BuildControlGenericField1Textbox()
        parser.AddParsedSubObject(genericField1TextboxCtrl)
        Dim lit389 As LiteralControl = Me.__BuildControl__control389()
        parser.AddParsedSubObject(lit389)
        ' Required in a custom block works like the standard Required boxes. This method sets no
        ' link between it and the enable box or the field type.
        Dim genericField1RequiredCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField1RequiredCheckBox()
        parser.AddParsedSubObject(genericField1RequiredCheckBoxCtrl)
        Dim lit390 As LiteralControl = Me.__BuildControl__control390()
        parser.AddParsedSubObject(lit390)
        ' Only custom fields get an Encrypt check box. The standard rows above have just show,
        ' Required and HideColumn boxes, so extending encryption to a standard field would mean
        ' adding a control there.
        Dim genericField1EncryptCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField1EncryptCheckBox()
        parser.AddParsedSubObject(genericField1EncryptCheckBoxCtrl)
        Dim lit391 As LiteralControl = Me.__BuildControl__control391()
        parser.AddParsedSubObject(lit391)
        ' HideColumn is the last check box in the block. Every custom field has four check boxes,
        ' making 40 across the ten blocks, on top of the 27 standard ones.
        Dim genericField1HideColumnCheckBoxCtrl As CheckBox = Me.__BuildControlGenericField1HideColumnCheckBox()
        parser.AddParsedSubObject(genericField1HideColumnCheckBoxCtrl)
        Dim lit392 As LiteralControl = Me.__BuildControl__control392()
        parser.AddParsedSubObject(lit392)
        ' The combo box builders use the short GenFieldN prefix, while the other custom-field
        ' controls use GenericFieldN. Lookups by name have to use each spelling exactly as it is
        ' written.
        Dim genField1FieldTypeCtrl As RadComboBox = Me.__BuildControlGenField1FieldType()
        parser.AddParsedSubObject(genField1FieldTypeCtrl)
        Dim lit401 As LiteralControl = Me.__BuildControl__control401()
        parser.AddParsedSubObject(lit401)
        ' All three settings containers are HtmlGenericControl elements, and they are added for
        ' every custom field whatever type the combo box holds. This method sets no visibility on
        ' them, so all three exist in the tree on every request.
        Dim passwordField1SettingsCtrl As HtmlGenericControl = Me.__BuildControlPasswordField1Settings()
        parser.AddParsedSubObject(passwordField1SettingsCtrl)
        Dim lit411 As LiteralControl = Me.__BuildControl__control411()
        parser.AddParsedSubObject(lit411)
        ' The select settings container comes between the password and radio containers. Each
        ' block keeps this fixed password, select, radio order, so code that walks the children by
        ' position sees the same pattern in every block.
        Dim selectField1SettingsCtrl As HtmlGenericControl = Me.__BuildControlSelectField1Settings()
        parser.AddParsedSubObject(selectField1SettingsCtrl)
        Dim lit414 As LiteralControl = Me.__BuildControl__control414()
        parser.AddParsedSubObject(lit414)
        ' The radio settings container ends field 1's block at index 77, which is 58 + 20 - 1. The
        ' next literal, 417, is index 78 and leads into field 2.
        Dim radioField1SettingsCtrl As HtmlGenericControl = Me.__BuildControlRadioField1Settings()
        parser.AddParsedSubObject(radioField1SettingsCtrl)
        Dim lit417 As LiteralControl = Me.__BuildControl__control417()
        parser.AddParsedSubObject(lit417)
        ' Field 2's block matches field 1's, with 2 in every control name, and its enable box is
        ' at index 79. The ten blocks differ only in that number, so a layout change to one custom
        ' field has to be copied into all ten to keep them alike.
        Dim genericField2CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField2CheckBox()
        parser.AddParsedSubObject(genericField2CheckBoxCtrl)
        Dim lit418 As LiteralControl = Me.__BuildControl__control418()
        parser.AddParsedSubObject(lit418)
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
        Dim lit448 As LiteralControl = Me.__BuildControl__control448()
        parser.AddParsedSubObject(lit448)
        ' Field 3's enable box is at index 58 + 20 × 2 + 1 = 99.
        Dim genericField3CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField3CheckBox()
        parser.AddParsedSubObject(genericField3CheckBoxCtrl)
        Dim lit449 As LiteralControl = Me.__BuildControl__control449()
        parser.AddParsedSubObject(lit449)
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
        Dim lit665 As LiteralControl = Me.__BuildControl__control665()
        parser.AddParsedSubObject(lit665)
        ' Field 10 is the last custom block, and its enable box is at index 239. The names use the
        ' two-digit number 10, so any code that builds names from a field number has to allow for
        ' more than one digit.
        Dim genericField10CheckBoxCtrl As CheckBox = Me.__BuildControlGenericField10CheckBox()
        parser.AddParsedSubObject(genericField10CheckBoxCtrl)
        Dim lit666 As LiteralControl = Me.__BuildControl__control666()
        parser.AddParsedSubObject(lit666)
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
        Me.__PageInspector_SetTraceData(New Object() {default_ctrl, Nothing, 93530, 66917, False})
        ' The populated view goes back to the caller. This method never adds the view to a parent,
        ' so it joins the page's control tree only where the caller places it, even though
        ' CustomizeFieldsPage already refers to it.
        Return default_ctrl
    End Function
End Class
End Namespace
