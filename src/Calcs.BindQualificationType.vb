Imports System.Data.SqlTypes
Imports System.Math
Imports System.Drawing
Imports System.Data.SqlServerCe

Partial Module Calcs

#Region "User profile"

    ''' <summary>
    ''' Wires the profile, the qualification organisations and every training data set to Form1 in
    ''' one pass. It creates one BindingSource per table or relation, places one small grid per
    ''' source, and binds the form controls by column name. Order matters wherever a source hangs
    ''' off another: the parent must have its DataSource and DataMember before the child names a
    ''' relation on it. It is meant to run once per Form1, because re-adding the same bindings
    ''' throws.
    ''' </summary>
    Public Sub BindQualificationType()

        '----------MAIN FORM----------

        'Bind UserDetailsBindingSource
        With UserDetailsBindingSource
            ' The profile text boxes and UserDetailsDataGridView share this source, so they all
            ' show the UserDetails row that is current. Selecting a different row in the grid
            ' changes every text box.
            .DataSource = A_TrainingRecordACCESSDatabaseDataSet
            ' With the DataSet as DataSource and a table name as DataMember, the source lists the
            ' default view of that table. Rows added to UserDetails appear in the list and deleted
            ' rows drop out of it. If the name is not a table in the DataSet, this setter throws
            ' an ArgumentException, and the method stops before any control is bound.
            .DataMember = "UserDetails"
        End With

        With UserDetailsDataGridView
            ' No other control in this method lists UserDetails rows, so this grid is the only way
            ' a user can move between profiles. The text boxes bound below cannot navigate on
            ' their own; they follow whatever row the grid makes current.
            .DataSource = UserDetailsBindingSource
            ' The user details grid covers 10 to 360 horizontally and 1000 to 1090 vertically,
            ' well apart from the qualification grid block, which starts at x 800.
            .Location = New Point(10, 1000)
            ' At a height of 90 pixels the grid shows its header and only a few data rows. Any
            ' further profiles are reached with the grid's scroll bar.
            .Height = 90
            .Width = 350
            .Visible = True
        End With

        ' Form1 is reached through the default form instance here. Every control and binding in
        ' this method therefore lands on that one instance, and a Form1 created separately with
        ' New receives none of them.
        With Form1
            ' A grid created in code is not shown until it is in a parent's Controls collection;
            ' setting Visible alone does not display it.
            .Controls.Add(UserDetailsDataGridView)
            ' ControlBindingsCollection.Add rejects a second binding to the same property of a
            ' control with an ArgumentException. Calling BindQualificationType twice for the same
            ' Form1 therefore fails here, on the first text box. The final True turns on
            ' formatting, so the column value is converted to the property's type on the way in
            ' and back on the way out.
            .SetFirstNameTextBox.DataBindings.Add(New Binding("Text", UserDetailsBindingSource, "FirstName", True))
            ' Each of these bindings uses the four-argument Binding constructor, whose update mode
            ' is OnValidation. Text typed into a box is written to the current UserDetails row
            ' only when the box validates, which usually happens as focus leaves it. The change
            ' goes into the DataSet row; this method itself writes nothing to the database.
            .SetLastNameTextBox.DataBindings.Add(New Binding("Text", UserDetailsBindingSource, "LastName", True))
            .SetAddressTextBox.DataBindings.Add(New Binding("Text", UserDetailsBindingSource, "Address", True))
            .SetPhoneNumberTextBox.DataBindings.Add(New Binding("Text", UserDetailsBindingSource, "PhoneNumber", True))
            .SetMobileNumberTextBox.DataBindings.Add(New Binding("Text", UserDetailsBindingSource, "MobileNumber", True))
            .SetEMailTextBox.DataBindings.Add(New Binding("Text", UserDetailsBindingSource, "EMail", True))
            ' The bindings are added one after another. If an Add in this run fails, the text
            ' boxes before it stay bound and those after it are never reached, so the form is left
            ' partly wired.
            .SetSerialNumberTextBox.DataBindings.Add(New Binding("Text", UserDetailsBindingSource, "SerialNumber", True))
        End With

        'Bind the QualTypeBindingSource
        With QualTypeBindingSource
            .DataSource = A_TrainingRecordACCESSDatabaseDataSet
            ' QualTypeBindingSource is the master for the training half of the form. The grid, the
            ' training combo, the picture box and every FK_QualType_ child source set later in
            ' this method all take their organisation from its current position.
            .DataMember = "Qualtype"
            ' Sort orders this source's view by the Organization column; the rows in the table
            ' keep their order. The four organisation sources all set the same sort, so their
            ' combos list organisations in the same sequence.
            .Sort = "Organization"
        End With

        ' Each organisation combo gets its own BindingSource over the same Qualtype table.
        ' Controls bound to one BindingSource share its current position. If the profile, buddy
        ' and site combos all used QualTypeBindingSource, choosing an organisation in any of them
        ' would also switch every training flag, label, date and certificate number shown on the
        ' form.
        With QualTypeBindingSourceProfile
            ' Nothing else in this method uses QualTypeBindingSourceProfile. Moving it therefore
            ' changes only which organisation the profile combo shows, and no training data
            ' follows it.
            .DataSource = A_TrainingRecordACCESSDatabaseDataSet
            .DataMember = "Qualtype"
            .Sort = "Organization"
        End With

        ' The Sort on this source orders the parent rows that QualificationBindingSource follows.
        ' No Sort is set on QualificationBindingSource in this method, so its qualifications
        ' appear in whatever order the related view gives them.
        With QualTypeBindingSourceBuddy
            .DataSource = A_TrainingRecordACCESSDatabaseDataSet
            .DataMember = "Qualtype"
            .Sort = "Organization"
        End With

        With QualificationBindingSource
            ' DataSource is set to a BindingSource rather than to the DataSet, and that is what
            ' makes this a master-detail link. The child list is tied to the parent's current row
            ' instead of showing the whole Qualification table.
            .DataSource = QualTypeBindingSourceBuddy
            ' "QualTypeBuddyQual" is a relation name, not a table. It is looked up on the rows of
            ' QualTypeBindingSourceBuddy, so that source must already point at the Qualtype table
            ' before this line runs. As a result, the source lists only the Qualification rows
            ' related to the organisation currently selected in the buddy organisation combo.
            ' Picking another organisation refills BuddyQualificationComboBox.
            .DataMember = "QualTypeBuddyQual"
        End With

        ' The site parent is a fourth separate view of Qualtype with the same Sort. The site
        ' organisation combo therefore lists the same names in the same order as the other combos,
        ' but it keeps its own current row.
        With QualTypeBindingSourceSite
            .DataSource = A_TrainingRecordACCESSDatabaseDataSet
            .DataMember = "Qualtype"
            .Sort = "Organization"
        End With

        ' This uses the same relation as the buddy qualification list but a separate parent
        ' source. The buddy pair and the site pair can therefore sit on different organisations
        ' without moving each other.
        With QualificationBindingSourceSite
            ' When the site organisation changes, this list is rebuilt from the rows related to
            ' the new organisation, and SiteQualificationComboBox follows it. If that organisation
            ' has no related Qualification rows, the list is empty and the combo offers nothing.
            .DataSource = QualTypeBindingSourceSite
            .DataMember = "QualTypeBuddyQual"
        End With


        'Bind to QualTypeDataGridView
        With QualTypeDataGridView
            ' A user can click the header of a sortable text column in this grid. The grid then
            ' sorts through its bound source, which replaces the Organization sort on
            ' QualTypeBindingSource. The training combo shares that source, so its list is
            ' reordered as well. The profile, buddy and site sources keep their own Sort.
            .DataSource = QualTypeBindingSource
            ' At x 800 with width 600, this grid spans 800 to 1400. That is exactly the width of
            ' the six 100-pixel category grids placed under it from y 110.
            .Location = New Point(800, 10)
            ' A height of 90 ends this grid at y 100. That leaves a 10-pixel gap above the first
            ' row of category grids, which starts at y 110.
            .Height = 90
            .Width = 600
            .Visible = True
        End With


        With Form1
            ' Controls.Add appends the grid to the end of Form1.Controls, which is the back of the
            ' z-order. Any control already on the form at the same place is drawn over it.
            .Controls.Add(QualTypeDataGridView)

            ' The training combo and QualTypeDataGridView are bound to the same
            ' QualTypeBindingSource. Choosing an organisation in one therefore selects it in the
            ' other, and all training sources hanging off this source follow.
            .SetOrganizationTrainingComboBox.DataSource = QualTypeBindingSource
            ' The combo lists the rows of QualTypeBindingSource and shows the Organization column
            ' of each. Selecting an item sets the source's Position to that row, and the same
            ' change of position moves QualTypeDataGridView.
            .SetOrganizationTrainingComboBox.DisplayMember = "Organization"

            ' The profile combo is bound only through DataSource and DisplayMember. Nothing in
            ' this method ties its selection to a UserDetails column, so choosing an organisation
            ' here does not change the profile row.
            .SetOrganizationProfileComboBox.DataSource = QualTypeBindingSourceProfile
            .SetOrganizationProfileComboBox.DisplayMember = "Organization"

            ' Choosing an organisation in the buddy combo moves QualTypeBindingSourceBuddy. That
            ' is the parent of QualificationBindingSource, so the buddy qualification list below
            ' is refilled.
            .BuddyOganizationComboBox.DataSource = QualTypeBindingSourceBuddy
            .BuddyOganizationComboBox.DisplayMember = "Organization"

            .BuddyQualificationComboBox.DataSource = QualificationBindingSource
            ' Qualification is a column of the child rows reached through the QualTypeBuddyQual
            ' relation. The organisation combos, by contrast, show Organization from the parent
            ' Qualtype rows.
            .BuddyQualificationComboBox.DisplayMember = "Qualification"

            ' The site combo has its own parent source. Changing it leaves the buddy combos, the
            ' training combo and the profile combo where they are.
            .SiteOganizationComboBox.DataSource = QualTypeBindingSourceSite
            .SiteOganizationComboBox.DisplayMember = "Organization"

            .SiteQualificationComboBox.DataSource = QualificationBindingSourceSite
            ' None of these combos is given a ValueMember. Their SelectedValue therefore returns
            ' the selected row view itself rather than a single column value.
            .SiteQualificationComboBox.DisplayMember = "Qualification"

            ' Enabled follows the Enabled column of the organisation current in
            ' QualTypeBindingSource. It therefore switches together with the training combo and
            ' QualTypeDataGridView, not with the profile, buddy or site combos.
            .EnOrgPictureBox.DataBindings.Add(New Binding("Enabled", QualTypeBindingSource, "Enabled", True))
        End With

        'Bind TrainingCheckBox_RecBindingSource
        With TrainingCheckBox_RecBindingSource
            ' Every training source is a child of QualTypeBindingSource through a foreign-key
            ' relation, so all of them follow one current organisation. That organisation is the
            ' one picked in SetOrganizationTrainingComboBox or selected in QualTypeDataGridView,
            ' which share that source. When it changes, each child list is rebuilt from the rows
            ' related to the new organisation.
            .DataSource = QualTypeBindingSource
            ' The relation name must match the DataSet exactly. Each block below follows the same
            ' pattern: FK_QualType_ followed by the child table name.
            .DataMember = "FK_QualType_TrainingCheckBox_Rec"
        End With

        'Bind to TrainingCheckBox_RecDataGridView
        With TrainingCheckBox_RecDataGridView
            ' Each category has separate sources for its flags, labels, dates and certificate
            ' numbers. Choosing a row in the Rec flag grid moves only the Rec checkboxes' ticks;
            ' the Rec label, date and certificate grids keep their own row positions.
            .DataSource = TrainingCheckBox_RecBindingSource
            ' The category grids follow one pattern: x = 800 + 100 × category (Rec 0, Com 1, Pro
            ' 2, Tec 3, Cav 4, Spec 5) and y = 110 + 100 × kind (flags 0, labels 1, dates 2,
            ' certificate numbers 3). Width 100 equals the x step, so neighbouring grids touch.
            ' Height 90 against a y step of 100 leaves a 10-pixel gap. For example, the Cav date
            ' grid sits at (800 + 400, 110 + 200) = (1200, 310).
            .Location = New Point(800, 110)
            ' A height of 90 within the 100-pixel row step stops each grid short of the one below
            ' it. This grid spans y 110 to 200, and the Rec label grid starts at y 210.
            .Height = 90
            .Width = 100
            .Visible = True
            ' MultiSelect is not changed in this method, so a user can still select several rows
            ' with Ctrl or Shift. Only the grid's current row moves the BindingSource, however.
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' With EditProgrammatically, users cannot type into the grid cells; changes reach the
            ' rows only through the bound controls or code. FullRowSelect makes a click anywhere
            ' in a row select that row. Because the grid shares this BindingSource with the
            ' checkboxes, selecting another row changes which record the checkboxes show.
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBox_RecDataGridView)

        'Bind RecQualCheckBoxes
        With Form1
            ' The same fifteen checkboxes are bound twice: Checked here from TrainingCheckBox_Rec,
            ' and Text further down from TrainingCheckBoxLabel_Rec. This works only because the
            ' two bindings target different properties. Binding Checked a second time would throw.
            .RecQualCheckBox01.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec001", True))
            ' Each checkbox is paired with a column by padding its two-digit suffix to three
            ' digits after the prefix. RecQualCheckBox02 reads Rec002, and RecQualCheckBox15 reads
            ' Rec015. The column name is only a string, so renaming either side breaks the pairing
            ' without any compile-time error.
            .RecQualCheckBox02.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec002", True))
            .RecQualCheckBox03.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec003", True))
            .RecQualCheckBox04.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec004", True))
            .RecQualCheckBox05.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec005", True))
            .RecQualCheckBox06.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec006", True))
            .RecQualCheckBox07.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec007", True))
            .RecQualCheckBox08.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec008", True))
            ' A tick is written back to the current TrainingCheckBox_Rec row under the
            ' OnValidation update mode. It therefore reaches the row when the checkbox validates,
            ' typically as it loses focus, and not at the moment it is clicked.
            .RecQualCheckBox09.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec009", True))
            .RecQualCheckBox10.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec010", True))
            .RecQualCheckBox11.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec011", True))
            .RecQualCheckBox12.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec012", True))
            .RecQualCheckBox13.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec013", True))
            .RecQualCheckBox14.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec014", True))
            ' Fifteen Rec flags are bound here, 01 to 15. Only the Spec category further down
            ' binds more than fifteen, running to Spec026.
            .RecQualCheckBox15.DataBindings.Add(New Binding("Checked", TrainingCheckBox_RecBindingSource, "Rec015", True))

        End With


        'Bind TrainingCheckBox_ComBindingSource
        With TrainingCheckBox_ComBindingSource
            ' This repeats the Rec pattern for Com. Only the relation name, the grid's x position
            ' (900) and the column prefix differ.
            .DataSource = QualTypeBindingSource
            ' This relation is looked up on the rows of QualTypeBindingSource. That source
            ' received its DataSource and DataMember at the start of the method, so the
            ' parent-before-child rule holds for every child source from here on.
            .DataMember = "FK_QualType_TrainingCheckBox_Com"
        End With

        'Bind to TrainingCheckBox_ComDataGridView
        With TrainingCheckBox_ComDataGridView
            .DataSource = TrainingCheckBox_ComBindingSource
            ' Com is category 1, so x = 800 + 100 × 1 = 900 on the flag row at y 110. The grid
            ' sits directly to the right of the Rec flag grid, which ends at x 900.
            .Location = New Point(900, 110)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBox_ComDataGridView)

        'Bind ComQualCheckBoxes
        With Form1
            ' The Com flags follow the Rec suffix rule: ComQualCheckBox01 reads Com001 from the
            ' current TrainingCheckBox_Com row. When the training organisation changes, this
            ' source is rebuilt from the new organisation's Com rows, and the checkboxes then show
            ' its first row.
            .ComQualCheckBox01.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com001", True))
            .ComQualCheckBox02.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com002", True))
            .ComQualCheckBox03.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com003", True))
            .ComQualCheckBox04.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com004", True))
            .ComQualCheckBox05.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com005", True))
            .ComQualCheckBox06.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com006", True))
            .ComQualCheckBox07.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com007", True))
            .ComQualCheckBox08.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com008", True))
            .ComQualCheckBox09.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com009", True))
            .ComQualCheckBox10.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com010", True))
            .ComQualCheckBox11.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com011", True))
            .ComQualCheckBox12.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com012", True))
            .ComQualCheckBox13.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com013", True))
            .ComQualCheckBox14.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com014", True))
            .ComQualCheckBox15.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ComBindingSource, "Com015", True))

        End With

        'Bind TrainingCheckBox_ProBindingSource
        With TrainingCheckBox_ProBindingSource
            ' This repeats the Rec pattern for Pro, with its grid column at x 1000.
            .DataSource = QualTypeBindingSource
            ' If the current organisation has no related TrainingCheckBox_Pro row, this list is
            ' empty. The Pro checkboxes then have no current row to show or update.
            .DataMember = "FK_QualType_TrainingCheckBox_Pro"
        End With

        'Bind to TrainingCheckBox_ProDataGridView
        With TrainingCheckBox_ProDataGridView
            .DataSource = TrainingCheckBox_ProBindingSource
            ' Pro is category 2, so the grid sits at (800 + 200, 110) = (1000, 110).
            .Location = New Point(1000, 110)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBox_ProDataGridView)

        ' Each category has its own source, so moving the Pro grid to another row changes only the
        ' Pro checkboxes. The Rec and Com checkboxes keep the rows that their own grids select.
        With Form1
            'Bind ProQualCheckBoxes
            .ProQualCheckBox01.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro001", True))
            .ProQualCheckBox02.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro002", True))
            .ProQualCheckBox03.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro003", True))
            .ProQualCheckBox04.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro004", True))
            .ProQualCheckBox05.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro005", True))
            .ProQualCheckBox06.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro006", True))
            .ProQualCheckBox07.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro007", True))
            .ProQualCheckBox08.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro008", True))
            .ProQualCheckBox09.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro009", True))
            .ProQualCheckBox10.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro010", True))
            .ProQualCheckBox11.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro011", True))
            .ProQualCheckBox12.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro012", True))
            .ProQualCheckBox13.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro013", True))
            .ProQualCheckBox14.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro014", True))
            .ProQualCheckBox15.DataBindings.Add(New Binding("Checked", TrainingCheckBox_ProBindingSource, "Pro015", True))
        End With


        'Bind TrainingCheckBox_TecBindingSource
        With TrainingCheckBox_TecBindingSource
            ' This repeats the Rec pattern for Tec, with its grid column at x 1100.
            .DataSource = QualTypeBindingSource
            ' The relation name here must match the DataSet. The column prefix Tec used by the
            ' checkbox bindings below must also match the columns of the Tec flag table.
            .DataMember = "FK_QualType_TrainingCheckBox_Tec"
        End With

        'Bind to TrainingCheckBox_TecDataGridView
        With TrainingCheckBox_TecDataGridView
            .DataSource = TrainingCheckBox_TecBindingSource
            ' Tec is category 3, so x = 800 + 300 = 1100. The grid spans x 1100 to 1200 and y 110
            ' to 200.
            .Location = New Point(1100, 110)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBox_TecDataGridView)

        'Bind TecQualCheckBoxes
        With Form1
            ' TecQualCheckBox01 to 15 read Tec001 to Tec015 from the current Tec flag row. A tick
            ' changed here stays in the DataSet until other code saves it.
            .TecQualCheckBox01.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec001", True))
            .TecQualCheckBox02.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec002", True))
            .TecQualCheckBox03.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec003", True))
            .TecQualCheckBox04.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec004", True))
            .TecQualCheckBox05.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec005", True))
            .TecQualCheckBox06.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec006", True))
            .TecQualCheckBox07.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec007", True))
            .TecQualCheckBox08.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec008", True))
            .TecQualCheckBox09.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec009", True))
            .TecQualCheckBox10.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec010", True))
            .TecQualCheckBox11.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec011", True))
            .TecQualCheckBox12.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec012", True))
            .TecQualCheckBox13.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec013", True))
            .TecQualCheckBox14.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec014", True))
            .TecQualCheckBox15.DataBindings.Add(New Binding("Checked", TrainingCheckBox_TecBindingSource, "Tec015", True))
        End With

        'Bind TrainingCheckBox_CavBindingSource
        With TrainingCheckBox_CavBindingSource
            ' This repeats the Rec pattern for Cav, with its grid column at x 1200.
            .DataSource = QualTypeBindingSource
            ' Cav's flag source is the fifth child of QualTypeBindingSource built in this method.
            ' All of these children are refreshed together when the training organisation changes,
            ' because each one is tied to the same parent position.
            .DataMember = "FK_QualType_TrainingCheckBox_Cav"
        End With

        'Bind to TrainingCheckBox_CavDataGridView
        With TrainingCheckBox_CavDataGridView
            .DataSource = TrainingCheckBox_CavBindingSource
            ' Cav is category 4, at x 1200. The Cav date and certificate grids lower down use the
            ' same x, at y 310 and y 410.
            .Location = New Point(1200, 110)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBox_CavDataGridView)

        'Bind CavQualCheckBoxes
        With Form1
            ' The Cav flags follow the same suffix rule: CavQualCheckBox07 reads Cav007, from the
            ' row selected in the Cav flag grid.
            .CavQualCheckBox01.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav001", True))
            .CavQualCheckBox02.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav002", True))
            .CavQualCheckBox03.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav003", True))
            .CavQualCheckBox04.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav004", True))
            .CavQualCheckBox05.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav005", True))
            .CavQualCheckBox06.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav006", True))
            .CavQualCheckBox07.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav007", True))
            .CavQualCheckBox08.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav008", True))
            .CavQualCheckBox09.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav009", True))
            .CavQualCheckBox10.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav010", True))
            .CavQualCheckBox11.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav011", True))
            .CavQualCheckBox12.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav012", True))
            .CavQualCheckBox13.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav013", True))
            .CavQualCheckBox14.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav014", True))
            .CavQualCheckBox15.DataBindings.Add(New Binding("Checked", TrainingCheckBox_CavBindingSource, "Cav015", True))
        End With

        'Bind TrainingCheckBox_SpecBindingSource
        With TrainingCheckBox_SpecBindingSource
            ' This repeats the Rec pattern for Spec, with its grid column at x 1300, the last one
            ' under QualTypeDataGridView (1300 + 100 = 1400).
            .DataSource = QualTypeBindingSource
            .DataMember = "FK_QualType_TrainingCheckBox_Spec"
        End With

        'Bind to TrainingCheckBox_SpecDataGridView
        With TrainingCheckBox_SpecDataGridView
            ' The Spec flag grid shows the same related rows that the 26 Spec checkboxes below
            ' read.
            .DataSource = TrainingCheckBox_SpecBindingSource
            .Location = New Point(1300, 110)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBox_SpecDataGridView)

        With Form1
            'Bind SpecCheckBoxes
            .SpecCheckBox01.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec001", True))
            ' Spec runs to 26 checkboxes, so its flag table needs columns Spec001 to Spec026. The
            ' two-digit control suffix is still padded to three digits, so SpecCheckBox26 reads
            ' Spec026.
            .SpecCheckBox02.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec002", True))
            .SpecCheckBox03.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec003", True))
            .SpecCheckBox04.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec004", True))
            .SpecCheckBox05.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec005", True))
            .SpecCheckBox06.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec006", True))
            .SpecCheckBox07.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec007", True))
            .SpecCheckBox08.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec008", True))
            .SpecCheckBox09.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec009", True))
            .SpecCheckBox10.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec010", True))
            .SpecCheckBox11.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec011", True))
            .SpecCheckBox12.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec012", True))
            .SpecCheckBox13.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec013", True))
            .SpecCheckBox14.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec014", True))
            .SpecCheckBox15.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec015", True))
            ' From SpecCheckBox16 onward there is no counterpart in Rec, Com, Pro, Tec or Cav.
            ' These eleven bindings, 16 to 26, exist only in the Spec category.
            .SpecCheckBox16.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec016", True))
            .SpecCheckBox17.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec017", True))
            .SpecCheckBox18.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec018", True))
            .SpecCheckBox19.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec019", True))
            .SpecCheckBox20.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec020", True))
            .SpecCheckBox21.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec021", True))
            .SpecCheckBox22.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec022", True))
            .SpecCheckBox23.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec023", True))
            .SpecCheckBox24.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec024", True))
            .SpecCheckBox25.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec025", True))
            ' SpecCheckBox26 ends the flag bindings. Each Spec checkbox is bound once more further
            ' down, this time on Text, from the Spec label table.
            .SpecCheckBox26.DataBindings.Add(New Binding("Checked", TrainingCheckBox_SpecBindingSource, "Spec026", True))
        End With

        'Bind TrainingCheckBoxLabel_RecBindingSource
        With TrainingCheckBoxLabel_RecBindingSource
            .DataSource = QualTypeBindingSource
            ' The label tables reuse the column names of the flag tables (Rec001 to Rec015 and so
            ' on). The pairing of caption and tick rests entirely on these names matching.
            .DataMember = "FK_QualType_TrainingCheckBoxLabel_Rec"
        End With


        'Bind to TrainingCheckBoxLabel_RecDataGridView
        With TrainingCheckBoxLabel_RecDataGridView
            ' The label grids form the second row, and each shares its source with the checkbox
            ' captions. Selecting another row in this grid changes the Rec captions but not the
            ' ticks, which follow the row selected in the Rec flag grid.
            .DataSource = TrainingCheckBoxLabel_RecBindingSource
            ' This is the second grid row (kind 1): y = 110 + 100 = 210.
            .Location = New Point(800, 210)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBoxLabel_RecDataGridView)


        'Bind RecQualCheckBoxes
        With Form1
            ' These are the same checkboxes already bound on Checked. Only the Text property is
            ' added here, from the label table. Both the caption and the tick therefore change
            ' together when the organisation changes.
            .RecQualCheckBox01.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec001", True))
            ' RecQualCheckBox02 gets its Text from Rec002 of the label row, the same column name
            ' that gives its Checked value from the flag row. With formatting on, a null label is
            ' formatted to the binding's NullValue, which leaves the caption empty.
            .RecQualCheckBox02.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec002", True))
            .RecQualCheckBox03.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec003", True))
            .RecQualCheckBox04.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec004", True))
            .RecQualCheckBox05.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec005", True))
            .RecQualCheckBox06.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec006", True))
            .RecQualCheckBox07.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec007", True))
            .RecQualCheckBox08.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec008", True))
            .RecQualCheckBox09.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec009", True))
            .RecQualCheckBox10.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec010", True))
            .RecQualCheckBox11.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec011", True))
            .RecQualCheckBox12.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec012", True))
            .RecQualCheckBox13.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec013", True))
            .RecQualCheckBox14.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec014", True))
            ' A user cannot type into a checkbox's caption. These Text bindings therefore change
            ' label rows only if code sets Text, so in this form they mainly read.
            .RecQualCheckBox15.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_RecBindingSource, "Rec015", True))
        End With

        'Bind TrainingCheckBoxLabel_ComBindingSource
        With TrainingCheckBoxLabel_ComBindingSource
            .DataSource = QualTypeBindingSource
            ' The Com label source hangs off QualTypeBindingSource, not off the Com flag source.
            ' Flag and label rows are matched only because they share an organisation; there is no
            ' link between the two tables here.
            .DataMember = "FK_QualType_TrainingCheckBoxLabel_Com"
        End With


        'Bind to TrainingCheckBoxLabel_ComDataGridView
        With TrainingCheckBoxLabel_ComDataGridView
            .DataSource = TrainingCheckBoxLabel_ComBindingSource
            ' Com labels sit at (900, 210): category 1 on the x step and kind 1 on the y step.
            .Location = New Point(900, 210)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBoxLabel_ComDataGridView)


        'Bind ComQualCheckBoxes
        With Form1
            ' After these lines, each of ComQualCheckBox01 to 15 carries two bindings: Checked
            ' from TrainingCheckBox_Com and Text from TrainingCheckBoxLabel_Com. The two sources
            ' move independently within one organisation.
            .ComQualCheckBox01.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com001", True))
            .ComQualCheckBox02.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com002", True))
            .ComQualCheckBox03.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com003", True))
            .ComQualCheckBox04.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com004", True))
            .ComQualCheckBox05.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com005", True))
            .ComQualCheckBox06.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com006", True))
            .ComQualCheckBox07.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com007", True))
            .ComQualCheckBox08.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com008", True))
            .ComQualCheckBox09.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com009", True))
            .ComQualCheckBox10.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com010", True))
            .ComQualCheckBox11.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com011", True))
            .ComQualCheckBox12.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com012", True))
            .ComQualCheckBox13.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com013", True))
            .ComQualCheckBox14.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com014", True))
            .ComQualCheckBox15.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ComBindingSource, "Com015", True))
        End With

        'Bind TrainingCheckBoxLabel_ProBindingSource
        With TrainingCheckBoxLabel_ProBindingSource
            .DataSource = QualTypeBindingSource
            ' Like every other label source, the Pro label source takes QualTypeBindingSource as
            ' its parent and its own FK_QualType_ relation as DataMember.
            .DataMember = "FK_QualType_TrainingCheckBoxLabel_Pro"
        End With


        'Bind to TrainingCheckBoxLabel_ProDataGridView
        With TrainingCheckBoxLabel_ProDataGridView
            .DataSource = TrainingCheckBoxLabel_ProBindingSource
            ' Pro is category 2, so its label grid sits at (1000, 210).
            .Location = New Point(1000, 210)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBoxLabel_ProDataGridView)


        'Bind ProQualCheckBoxes
        With Form1
            ' Each ProQualCheckBox's Text binding is added after its Checked binding. The order of
            ' the two does not matter, because each targets a different property.
            .ProQualCheckBox01.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro001", True))
            .ProQualCheckBox02.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro002", True))
            .ProQualCheckBox03.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro003", True))
            .ProQualCheckBox04.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro004", True))
            .ProQualCheckBox05.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro005", True))
            .ProQualCheckBox06.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro006", True))
            .ProQualCheckBox07.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro007", True))
            .ProQualCheckBox08.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro008", True))
            .ProQualCheckBox09.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro009", True))
            .ProQualCheckBox10.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro010", True))
            .ProQualCheckBox11.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro011", True))
            .ProQualCheckBox12.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro012", True))
            .ProQualCheckBox13.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro013", True))
            .ProQualCheckBox14.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro014", True))
            .ProQualCheckBox15.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_ProBindingSource, "Pro015", True))
        End With

        'Bind TrainingCheckBoxLabel_TecBindingSource
        With TrainingCheckBoxLabel_TecBindingSource
            .DataSource = QualTypeBindingSource
            ' If the current organisation has no Tec label row, the Tec checkboxes keep their
            ' ticks from the flag source but have no caption row to read.
            .DataMember = "FK_QualType_TrainingCheckBoxLabel_Tec"
        End With

        'Bind to TrainingCheckBoxLabel_TecDataGridView
        With TrainingCheckBoxLabel_TecDataGridView
            .DataSource = TrainingCheckBoxLabel_TecBindingSource
            ' Tec labels sit at (800 + 300, 110 + 100) = (1100, 210).
            .Location = New Point(1100, 210)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBoxLabel_TecDataGridView)


        'Bind TecQualCheckBoxes
        With Form1
            ' TecQualCheckBox01 to 15 take their captions from Tec001 to Tec015 of the selected
            ' Tec label row.
            .TecQualCheckBox01.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec001", True))
            .TecQualCheckBox02.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec002", True))
            .TecQualCheckBox03.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec003", True))
            .TecQualCheckBox04.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec004", True))
            .TecQualCheckBox05.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec005", True))
            .TecQualCheckBox06.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec006", True))
            .TecQualCheckBox07.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec007", True))
            .TecQualCheckBox08.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec008", True))
            .TecQualCheckBox09.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec009", True))
            .TecQualCheckBox10.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec010", True))
            .TecQualCheckBox11.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec011", True))
            .TecQualCheckBox12.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec012", True))
            .TecQualCheckBox13.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec013", True))
            .TecQualCheckBox14.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec014", True))
            .TecQualCheckBox15.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_TecBindingSource, "Tec015", True))
        End With


        'Bind TrainingCheckBoxLabel_CavBindingSource
        With TrainingCheckBoxLabel_CavBindingSource
            .DataSource = QualTypeBindingSource
            ' The Cav label source is rebuilt whenever QualTypeBindingSource moves, in the same
            ' pass as the Cav flag source.
            .DataMember = "FK_QualType_TrainingCheckBoxLabel_Cav"
        End With

        'Bind to TrainingCheckBoxLabel_CavDataGridView
        With TrainingCheckBoxLabel_CavDataGridView
            .DataSource = TrainingCheckBoxLabel_CavBindingSource
            ' Cav labels sit at (1200, 210): category 4 on the label row.
            .Location = New Point(1200, 210)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBoxLabel_CavDataGridView)


        'Bind CavQualCheckBoxes
        With Form1
            ' The Cav captions pair with the Cav ticks by column name: CavQualCheckBox01 reads
            ' Cav001 from both the label table and the flag table.
            .CavQualCheckBox01.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav001", True))
            .CavQualCheckBox02.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav002", True))
            .CavQualCheckBox03.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav003", True))
            .CavQualCheckBox04.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav004", True))
            .CavQualCheckBox05.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav005", True))
            .CavQualCheckBox06.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav006", True))
            .CavQualCheckBox07.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav007", True))
            .CavQualCheckBox08.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav008", True))
            .CavQualCheckBox09.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav009", True))
            .CavQualCheckBox10.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav010", True))
            .CavQualCheckBox11.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav011", True))
            .CavQualCheckBox12.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav012", True))
            .CavQualCheckBox13.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav013", True))
            .CavQualCheckBox14.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav014", True))
            .CavQualCheckBox15.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_CavBindingSource, "Cav015", True))
        End With

        'Bind TrainingCheckBoxLabel_SpecBindingSource
        With TrainingCheckBoxLabel_SpecBindingSource
            .DataSource = QualTypeBindingSource
            ' The Spec label table must provide Spec001 to Spec026 for the 26 Text bindings below.
            .DataMember = "FK_QualType_TrainingCheckBoxLabel_Spec"
        End With

        'Bind to TrainingCheckBoxLabel_SpecDataGridView
        With TrainingCheckBoxLabel_SpecDataGridView
            .DataSource = TrainingCheckBoxLabel_SpecBindingSource
            ' Spec labels sit at (1300, 210). Their right edge at x 1400 closes the label row
            ' under QualTypeDataGridView.
            .Location = New Point(1300, 210)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCheckBoxLabel_SpecDataGridView)

        'Bind SpecQualCheckBoxes
        With Form1
            ' All 26 Spec checkboxes take a caption from the Spec label row. SpecCheckBox01 pairs
            ' with Spec001 both here and in the flag bindings.
            .SpecCheckBox01.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec001", True))
            .SpecCheckBox02.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec002", True))
            .SpecCheckBox03.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec003", True))
            .SpecCheckBox04.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec004", True))
            .SpecCheckBox05.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec005", True))
            .SpecCheckBox06.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec006", True))
            .SpecCheckBox07.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec007", True))
            .SpecCheckBox08.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec008", True))
            .SpecCheckBox09.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec009", True))
            .SpecCheckBox10.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec010", True))
            .SpecCheckBox11.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec011", True))
            .SpecCheckBox12.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec012", True))
            .SpecCheckBox13.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec013", True))
            .SpecCheckBox14.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec014", True))
            .SpecCheckBox15.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec015", True))
            ' Spec016 to Spec026 are captions with no counterpart in the other categories, as with
            ' the Spec flags above.
            .SpecCheckBox16.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec016", True))
            .SpecCheckBox17.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec017", True))
            .SpecCheckBox18.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec018", True))
            .SpecCheckBox19.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec019", True))
            .SpecCheckBox20.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec020", True))
            .SpecCheckBox21.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec021", True))
            .SpecCheckBox22.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec022", True))
            .SpecCheckBox23.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec023", True))
            .SpecCheckBox24.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec024", True))
            .SpecCheckBox25.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec025", True))
            .SpecCheckBox26.DataBindings.Add(New Binding("Text", TrainingCheckBoxLabel_SpecBindingSource, "Spec026", True))
        End With

        'Bind TrainingDate_RecBindingSource
        With TrainingDate_RecBindingSource
            .DataSource = QualTypeBindingSource
            ' The date sources are children of QualTypeBindingSource, like the flag and label
            ' sources. The dates shown belong to the same organisation as the ticks, but to the
            ' row selected in the Rec date grid.
            .DataMember = "FK_QualType_TrainingDate_Rec"
        End With


        'Bind to TrainingDate_RecDataGridView
        With TrainingDate_RecDataGridView
            .DataSource = TrainingDate_RecBindingSource
            ' This is the third grid row (kind 2): y = 110 + 200 = 310.
            .Location = New Point(800, 310)
            ' The date grids form the third row. Each spans y 310 to 400, which leaves 10 pixels
            ' before the certificate row at y 410.
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingDate_RecDataGridView)


        'Bind RecQualDateTimePickers
        With Form1
            ' Each picker's Value comes from the date column with the same suffix as its checkbox.
            ' Picker 07, checkbox 07 and text box 07 all read column Rec007 from their own tables.
            .RecQualDateTimePicker01.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec001", True))
            ' DateTimePicker.Value is a DateTime, and the picker can show only dates between its
            ' MinDate and MaxDate. The column value reaches the picker through the Binding's
            ' formatting, which the final True turns on.
            .RecQualDateTimePicker02.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec002", True))
            .RecQualDateTimePicker03.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec003", True))
            .RecQualDateTimePicker04.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec004", True))
            .RecQualDateTimePicker05.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec005", True))
            .RecQualDateTimePicker06.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec006", True))
            .RecQualDateTimePicker07.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec007", True))
            .RecQualDateTimePicker08.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec008", True))
            .RecQualDateTimePicker09.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec009", True))
            .RecQualDateTimePicker10.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec010", True))
            .RecQualDateTimePicker11.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec011", True))
            .RecQualDateTimePicker12.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec012", True))
            .RecQualDateTimePicker13.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec013", True))
            .RecQualDateTimePicker14.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec014", True))
            ' RecQualDateTimePicker15 closes the Rec dates. A changed date reaches the Rec date
            ' row when the picker validates, under the constructor's OnValidation update mode.
            .RecQualDateTimePicker15.DataBindings.Add(New Binding("Value", TrainingDate_RecBindingSource, "Rec015", True))
        End With

        'Bind TrainingDate_ComBindingSource
        With TrainingDate_ComBindingSource
            .DataSource = QualTypeBindingSource
            ' The Com date relation follows the FK_QualType_ pattern, with TrainingDate_Com as the
            ' child table.
            .DataMember = "FK_QualType_TrainingDate_Com"
        End With

        'Bind to TrainingDate_ComDataGridView
        With TrainingDate_ComDataGridView
            .DataSource = TrainingDate_ComBindingSource
            ' Com dates sit at (900, 310): category 1 on the date row.
            .Location = New Point(900, 310)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingDate_ComDataGridView)

        'Bind ComQualDateTimePickers
        With Form1
            ' The Com dates pair with ComQualCheckBox and ComQualTextBox by suffix. Picker 03,
            ' checkbox 03 and text box 03 all read Com003, from the date, flag and certificate
            ' tables respectively.
            .ComQualDateTimePicker01.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com001", True))
            .ComQualDateTimePicker02.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com002", True))
            .ComQualDateTimePicker03.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com003", True))
            .ComQualDateTimePicker04.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com004", True))
            .ComQualDateTimePicker05.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com005", True))
            .ComQualDateTimePicker06.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com006", True))
            .ComQualDateTimePicker07.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com007", True))
            .ComQualDateTimePicker08.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com008", True))
            .ComQualDateTimePicker09.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com009", True))
            .ComQualDateTimePicker10.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com010", True))
            .ComQualDateTimePicker11.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com011", True))
            .ComQualDateTimePicker12.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com012", True))
            .ComQualDateTimePicker13.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com013", True))
            .ComQualDateTimePicker14.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com014", True))
            .ComQualDateTimePicker15.DataBindings.Add(New Binding("Value", TrainingDate_ComBindingSource, "Com015", True))
        End With

        'Bind TrainingDate_ProBindingSource
        With TrainingDate_ProBindingSource
            .DataSource = QualTypeBindingSource
            ' The Pro date source refreshes with QualTypeBindingSource, like every other training
            ' source in this method.
            .DataMember = "FK_QualType_TrainingDate_Pro"
        End With

        'Bind to TrainingDate_ProDataGridView
        With TrainingDate_ProDataGridView
            .DataSource = TrainingDate_ProBindingSource
            ' Pro is category 2 on the date row: (800 + 200, 110 + 200) = (1000, 310).
            .Location = New Point(1000, 310)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingDate_ProDataGridView)

        'Bind ProQualDateTimePickers
        With Form1
            ' When the training organisation changes, this list is refilled from the Pro date rows
            ' for the new organisation. The Pro pickers then show the first of those rows.
            .ProQualDateTimePicker01.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro001", True))
            .ProQualDateTimePicker02.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro002", True))
            .ProQualDateTimePicker03.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro003", True))
            .ProQualDateTimePicker04.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro004", True))
            .ProQualDateTimePicker05.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro005", True))
            .ProQualDateTimePicker06.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro006", True))
            .ProQualDateTimePicker07.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro007", True))
            .ProQualDateTimePicker08.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro008", True))
            .ProQualDateTimePicker09.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro009", True))
            .ProQualDateTimePicker10.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro010", True))
            .ProQualDateTimePicker11.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro011", True))
            .ProQualDateTimePicker12.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro012", True))
            .ProQualDateTimePicker13.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro013", True))
            .ProQualDateTimePicker14.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro014", True))
            .ProQualDateTimePicker15.DataBindings.Add(New Binding("Value", TrainingDate_ProBindingSource, "Pro015", True))
        End With

        'Bind TrainingDate_TecBindingSource
        With TrainingDate_TecBindingSource
            .DataSource = QualTypeBindingSource
            ' If the organisation has no Tec date row, this list is empty and the Tec pickers have
            ' no current row to show or update.
            .DataMember = "FK_QualType_TrainingDate_Tec"
        End With

        'Bind to TrainingDate_TecDataGridView
        With TrainingDate_TecDataGridView
            .DataSource = TrainingDate_TecBindingSource
            ' Tec dates sit at (1100, 310): category 3 on the date row.
            .Location = New Point(1100, 310)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingDate_TecDataGridView)

        'Bind TecQualDateTimePickers
        With Form1
            ' TecQualDateTimePicker01 to 15 read Tec001 to Tec015 from the selected Tec date row.
            .TecQualDateTimePicker01.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec001", True))
            .TecQualDateTimePicker02.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec002", True))
            .TecQualDateTimePicker03.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec003", True))
            .TecQualDateTimePicker04.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec004", True))
            .TecQualDateTimePicker05.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec005", True))
            .TecQualDateTimePicker06.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec006", True))
            .TecQualDateTimePicker07.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec007", True))
            .TecQualDateTimePicker08.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec008", True))
            .TecQualDateTimePicker09.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec009", True))
            .TecQualDateTimePicker10.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec010", True))
            .TecQualDateTimePicker11.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec011", True))
            .TecQualDateTimePicker12.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec012", True))
            .TecQualDateTimePicker13.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec013", True))
            .TecQualDateTimePicker14.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec014", True))
            .TecQualDateTimePicker15.DataBindings.Add(New Binding("Value", TrainingDate_TecBindingSource, "Tec015", True))
        End With

        'Bind TrainingDate_CavBindingSource
        With TrainingDate_CavBindingSource
            .DataSource = QualTypeBindingSource
            ' Because the Cav date source has its own position, a user can show one Cav date row
            ' while the Cav flag grid is on another.
            .DataMember = "FK_QualType_TrainingDate_Cav"
        End With

        'Bind to TrainingDate_CavDataGridView
        With TrainingDate_CavDataGridView
            .DataSource = TrainingDate_CavBindingSource
            ' Cav dates sit at (1200, 310), the Cav column's third grid.
            .Location = New Point(1200, 310)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingDate_CavDataGridView)

        'Bind CavQualDateTimePickers
        With Form1
            ' Each Cav picker's Value comes from the Cav column with the same three-digit suffix,
            ' in the current Cav date row.
            .CavQualDateTimePicker01.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav001", True))
            .CavQualDateTimePicker02.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav002", True))
            .CavQualDateTimePicker03.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav003", True))
            .CavQualDateTimePicker04.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav004", True))
            .CavQualDateTimePicker05.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav005", True))
            .CavQualDateTimePicker06.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav006", True))
            .CavQualDateTimePicker07.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav007", True))
            .CavQualDateTimePicker08.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav008", True))
            .CavQualDateTimePicker09.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav009", True))
            .CavQualDateTimePicker10.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav010", True))
            .CavQualDateTimePicker11.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav011", True))
            .CavQualDateTimePicker12.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav012", True))
            .CavQualDateTimePicker13.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav013", True))
            .CavQualDateTimePicker14.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav014", True))
            .CavQualDateTimePicker15.DataBindings.Add(New Binding("Value", TrainingDate_CavBindingSource, "Cav015", True))
        End With

        'Bind TrainingDate_SpecBindingSource
        With TrainingDate_SpecBindingSource
            .DataSource = QualTypeBindingSource
            ' The Spec date table needs columns Spec001 to Spec026 to match the 26 pickers bound
            ' below.
            .DataMember = "FK_QualType_TrainingDate_Spec"
        End With

        'Bind to TrainingDate_SpecDataGridView
        With TrainingDate_SpecDataGridView
            .DataSource = TrainingDate_SpecBindingSource
            ' Spec dates sit at (1300, 310). This is the last grid on the date row, ending at x
            ' 1400.
            .Location = New Point(1300, 310)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingDate_SpecDataGridView)

        'Bind SpecQualDateTimePickers
        With Form1
            ' The Spec pickers follow SpecCheckBox01 to 26 one-for-one. The suffix on the control
            ' and on the column must stay in step, or a date shows under the wrong entry.
            .SpecDateTimePicker01.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec001", True))
            .SpecDateTimePicker02.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec002", True))
            .SpecDateTimePicker03.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec003", True))
            .SpecDateTimePicker04.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec004", True))
            .SpecDateTimePicker05.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec005", True))
            .SpecDateTimePicker06.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec006", True))
            .SpecDateTimePicker07.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec007", True))
            .SpecDateTimePicker08.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec008", True))
            .SpecDateTimePicker09.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec009", True))
            .SpecDateTimePicker10.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec010", True))
            .SpecDateTimePicker11.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec011", True))
            .SpecDateTimePicker12.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec012", True))
            .SpecDateTimePicker13.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec013", True))
            .SpecDateTimePicker14.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec014", True))
            .SpecDateTimePicker15.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec015", True))
            ' Spec016 to Spec026 have pickers only in the Spec category, just as they have flags
            ' and captions only there.
            .SpecDateTimePicker16.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec016", True))
            .SpecDateTimePicker17.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec017", True))
            .SpecDateTimePicker18.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec018", True))
            .SpecDateTimePicker19.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec019", True))
            .SpecDateTimePicker20.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec020", True))
            .SpecDateTimePicker21.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec021", True))
            .SpecDateTimePicker22.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec022", True))
            .SpecDateTimePicker23.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec023", True))
            .SpecDateTimePicker24.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec024", True))
            .SpecDateTimePicker25.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec025", True))
            .SpecDateTimePicker26.DataBindings.Add(New Binding("Value", TrainingDate_SpecBindingSource, "Spec026", True))
        End With

        'Bind TrainingCertificateNumber_RecBindingSource
        With TrainingCertificateNumber_RecBindingSource
            .DataSource = QualTypeBindingSource
            ' The certificate sources are the fourth kind of child source under
            ' QualTypeBindingSource. Like the others, they follow the training organisation and
            ' keep their own row position.
            .DataMember = "FK_QualType_TrainingCertificateNumber_Rec"
        End With

        'Bind to TrainingCertificateNumber_RecDataGridView
        With TrainingCertificateNumber_RecDataGridView
            .DataSource = TrainingCertificateNumber_RecBindingSource
            ' This is the fourth grid row (kind 3): y = 110 + 300 = 410.
            .Location = New Point(800, 410)
            ' The certificate grids span y 410 to 500. This is the lowest row of grids placed
            ' under QualTypeDataGridView.
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCertificateNumber_RecDataGridView)

        'Bind RecQualTextBoxes
        With Form1
            ' The certificate number text boxes use the same Rec001 to Rec015 names; only the
            ' table behind the source differs. A column name that does not exist in the table
            ' makes the binding fail with an ArgumentException.
            .RecQualTextBox01.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec001", True))
            ' Typed certificate text reaches the current certificate row when the text box
            ' validates. With formatting on, if the column's type cannot take the typed text, the
            ' failure is reported through the binding's BindingComplete event instead of being
            ' thrown.
            .RecQualTextBox02.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec002", True))
            .RecQualTextBox03.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec003", True))
            .RecQualTextBox04.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec004", True))
            .RecQualTextBox05.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec005", True))
            .RecQualTextBox06.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec006", True))
            .RecQualTextBox07.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec007", True))
            .RecQualTextBox08.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec008", True))
            .RecQualTextBox09.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec009", True))
            .RecQualTextBox10.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec010", True))
            .RecQualTextBox11.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec011", True))
            .RecQualTextBox12.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec012", True))
            .RecQualTextBox13.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec013", True))
            .RecQualTextBox14.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec014", True))
            .RecQualTextBox15.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_RecBindingSource, "Rec015", True))
        End With

        'Bind TrainingCertificateNumber_ComBindingSource
        With TrainingCertificateNumber_ComBindingSource
            .DataSource = QualTypeBindingSource
            ' The Com certificate source follows the same relation pattern, with
            ' TrainingCertificateNumber_Com as the child table.
            .DataMember = "FK_QualType_TrainingCertificateNumber_Com"
        End With

        'Bind to TrainingCertificateNumber_ComDataGridView
        With TrainingCertificateNumber_ComDataGridView
            .DataSource = TrainingCertificateNumber_ComBindingSource
            ' Com certificates sit at (900, 410): category 1 on the certificate row.
            .Location = New Point(900, 410)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCertificateNumber_ComDataGridView)

        'Bind ComQualTextBoxes
        With Form1
            ' ComQualTextBox01 to 15 read Com001 to Com015 from the selected Com certificate row,
            ' which is independent of the rows selected for Com flags and dates.
            .ComQualTextBox01.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com001", True))
            .ComQualTextBox02.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com002", True))
            .ComQualTextBox03.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com003", True))
            .ComQualTextBox04.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com004", True))
            .ComQualTextBox05.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com005", True))
            .ComQualTextBox06.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com006", True))
            .ComQualTextBox07.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com007", True))
            .ComQualTextBox08.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com008", True))
            .ComQualTextBox09.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com009", True))
            .ComQualTextBox10.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com010", True))
            .ComQualTextBox11.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com011", True))
            .ComQualTextBox12.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com012", True))
            .ComQualTextBox13.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com013", True))
            .ComQualTextBox14.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com014", True))
            .ComQualTextBox15.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ComBindingSource, "Com015", True))
        End With

        'Bind TrainingCertificateNumber_ProBindingSource
        With TrainingCertificateNumber_ProBindingSource
            .DataSource = QualTypeBindingSource
            ' If the organisation has no Pro certificate row, the list is empty and the Pro text
            ' boxes have no current row to show or update.
            .DataMember = "FK_QualType_TrainingCertificateNumber_Pro"
        End With

        'Bind to TrainingCertificateNumber_ProDataGridView
        With TrainingCertificateNumber_ProDataGridView
            .DataSource = TrainingCertificateNumber_ProBindingSource
            ' Pro certificates sit at (1000, 410): category 2 on the certificate row.
            .Location = New Point(1000, 410)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCertificateNumber_ProDataGridView)

        'Bind ProQualTextBoxes
        With Form1
            ' Each ProQualTextBox shares its suffix with the Pro checkbox and picker of the same
            ' number. Its own column comes from the certificate table.
            .ProQualTextBox01.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro001", True))
            .ProQualTextBox02.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro002", True))
            .ProQualTextBox03.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro003", True))
            .ProQualTextBox04.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro004", True))
            .ProQualTextBox05.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro005", True))
            .ProQualTextBox06.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro006", True))
            .ProQualTextBox07.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro007", True))
            .ProQualTextBox08.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro008", True))
            .ProQualTextBox09.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro009", True))
            .ProQualTextBox10.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro010", True))
            .ProQualTextBox11.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro011", True))
            .ProQualTextBox12.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro012", True))
            .ProQualTextBox13.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro013", True))
            .ProQualTextBox14.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro014", True))
            .ProQualTextBox15.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_ProBindingSource, "Pro015", True))
        End With

        'Bind TrainingCertificateNumber_TecBindingSource
        With TrainingCertificateNumber_TecBindingSource
            .DataSource = QualTypeBindingSource
            ' The Tec certificate source is rebuilt together with every other child whenever
            ' QualTypeBindingSource changes position.
            .DataMember = "FK_QualType_TrainingCertificateNumber_Tec"
        End With

        'Bind to TrainingCertificateNumber_TecDataGridView
        With TrainingCertificateNumber_TecDataGridView
            .DataSource = TrainingCertificateNumber_TecBindingSource
            ' Tec certificates sit at (1100, 410): category 3 on the certificate row.
            .Location = New Point(1100, 410)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCertificateNumber_TecDataGridView)

        'Bind TecQualTextBoxes
        With Form1
            ' TecQualTextBox01 to 15 read Tec001 to Tec015 from the selected Tec certificate row.
            .TecQualTextBox01.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec001", True))
            .TecQualTextBox02.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec002", True))
            .TecQualTextBox03.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec003", True))
            .TecQualTextBox04.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec004", True))
            .TecQualTextBox05.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec005", True))
            .TecQualTextBox06.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec006", True))
            .TecQualTextBox07.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec007", True))
            .TecQualTextBox08.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec008", True))
            .TecQualTextBox09.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec009", True))
            .TecQualTextBox10.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec010", True))
            .TecQualTextBox11.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec011", True))
            .TecQualTextBox12.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec012", True))
            .TecQualTextBox13.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec013", True))
            .TecQualTextBox14.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec014", True))
            .TecQualTextBox15.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_TecBindingSource, "Tec015", True))
        End With


        'Bind TrainingCertificateNumber_CavBindingSource
        With TrainingCertificateNumber_CavBindingSource
            ' This is the last certificate block, placed in the Cav column at (1200, 410).
            .DataSource = QualTypeBindingSource
            .DataMember = "FK_QualType_TrainingCertificateNumber_Cav"
        End With

        'Bind to TrainingCertificateNumber_CavDataGridView
        With TrainingCertificateNumber_CavDataGridView
            .DataSource = TrainingCertificateNumber_CavBindingSource
            ' Cav certificates sit at (800 + 400, 110 + 300) = (1200, 410).
            .Location = New Point(1200, 410)
            .Height = 90
            .Width = 100
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With

        'Add controls to Form1
        Form1.Controls.Add(TrainingCertificateNumber_CavDataGridView)

        'Bind CavQualTextBoxes
        With Form1
            ' The Cav text boxes read Cav001 to Cav015 from the selected Cav certificate row,
            ' following the same suffix rule as every block above.
            .CavQualTextBox01.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav001", True))
            .CavQualTextBox02.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav002", True))
            .CavQualTextBox03.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav003", True))
            .CavQualTextBox04.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav004", True))
            .CavQualTextBox05.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav005", True))
            .CavQualTextBox06.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav006", True))
            .CavQualTextBox07.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav007", True))
            .CavQualTextBox08.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav008", True))
            .CavQualTextBox09.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav009", True))
            .CavQualTextBox10.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav010", True))
            .CavQualTextBox11.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav011", True))
            .CavQualTextBox12.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav012", True))
            .CavQualTextBox13.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav013", True))
            .CavQualTextBox14.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav014", True))
            ' Reaching the end of this line means every Add above succeeded. A failure at any
            ' earlier Add leaves the form partly bound, with all bindings before the failing one
            ' in place and none after it.
            .CavQualTextBox15.DataBindings.Add(New Binding("Text", TrainingCertificateNumber_CavBindingSource, "Cav015", True))
        End With

    End Sub

#End Region


End Module
