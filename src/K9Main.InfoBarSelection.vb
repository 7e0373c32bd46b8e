Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D
Imports WELDEFEN.StringExtensions
Imports Microsoft.Win32
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Office.Interop


Partial Public Class K9Main
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the help panel for the topic picked in lstInfoBar. Each Case owns the whole panel
    ''' text. Its first statement assigns with = to drop the previous topic, and every later
    ''' statement appends with &amp;=. To add a topic, add a Case whose label equals the text of a
    ''' list item exactly.
    ''' </summary>
    Private Sub lstInfoBar_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstInfoBar.SelectedValueChanged

        ' One Try covers every Case, so a failure while building the text is reported in a message
        ' box and does not escape the event handler. Text appended before the failing statement
        ' stays in the panel, so the user can be left with a partial topic.
        Try

            ' Topics are chosen by the item's visible text, not by index or key. The comparison
            ' follows the project's Option Compare setting, and spaces count. A label that differs
            ' from its list item in case, spelling or a trailing space never matches. When nothing
            ' matches, including when the selection is cleared and Text is empty, no Case runs and
            ' the panel keeps the previous topic's text.
            Select Case lstInfoBar.Text

                ' Like every Case, the opening statement uses =. If it were &=, this topic would
                ' be tacked onto whatever topic was shown before.
                Case "General Information"

                    ' Each paragraph ends with doubleFeed so the next &= starts a new paragraph.
                    ' The last paragraph of a Case may keep or drop it. The next topic replaces
                    ' the whole text with =, so a trailing separator never carries over.
                    Me.txtInfoBar.Text = "The CYDERIA 2006 Control Panel acts as a springboard to all the forms and functionality within the CYDERIA 2006 Software. The user can easily navigate to the most used portions of the software by clicking on the appropriate menu button on the left Main Menu panel. The user can also access these areas and other areas of the software via the menu bar at the top of the form as well." & doubleFeed

                    ' Each &= reads Text back from the control and writes the longer string. The
                    ' paragraphs therefore appear in the order of these statements, and moving a
                    ' line moves its paragraph.
                    Me.txtInfoBar.Text &= "•Spell Check and Grammar Features- " & " Spell Check and Grammar features are available within this program in several areas.  You must have Microsoft Word on your computer for these features to work." & doubleFeed

                    ' The update paragraph is the third piece of this topic. Worked through: after
                    ' the opening = and the spell-check append, Text is P1, doubleFeed, P2,
                    ' doubleFeed. This statement turns it into P1, doubleFeed, P2, doubleFeed, P3,
                    ' doubleFeed.
                    Me.txtInfoBar.Text &= "•Automatic Updates- CYDERIA 2006 will check for updates and allow the user to update automatically each time the user runs the software and has an Internet connection (You must install the ClickOnce Install from our website for this to work). No more searching for updates, the updates will come to you each time you run the software while connected to the Internet. This means that we can implement your suggestions faster and send those updates out to you with little or no effort. You can check to see whether or not you are set up to receive automatic updates by connecting to the internet and then going to ‘Help/About’ on the Main Menu." & doubleFeed

                    ' The straight single quotes around 'K-9 Teams' are ordinary characters inside
                    ' the double-quoted literal. Only a double quote ends a VB string, and VB also
                    ' treats typographic double quotes as delimiters. Any double quote wanted in
                    ' the text, straight or curly, has to be written twice.
                    Me.txtInfoBar.Text &= "•No Longer Team Centered- CYDERIA 2006 is no longer centered on 'K-9 Teams'. CYDERIA 2006 will be more centered on the K-9 or handler itself. This will help those with multiple K-9s as well as those users that are vendors and train many different dogs." & doubleFeed

                    ' The braces in {Tab} are plain text. Nothing in this handler formats the
                    ' string, so they reach the panel as typed. They would only matter if the text
                    ' were passed through String.Format.
                    Me.txtInfoBar.Text &= "•Navigation through CYDERIA 2006 is intended to be simple and natural. Essentially, a user can navigate through the CYDERIA 2006 software as he would any other Windows applications. In general, you should use the {Tab} key to move from field to field throughout the program." & doubleFeed

                    ' This is the longest paragraph of the topic and uses the same brace notation
                    ' for {Tab}, {enter} and {F4}. It is a single literal on one source line, so
                    ' edits stay within one pair of quotes.
                    Me.txtInfoBar.Text &= "•Drop down combo lists and popup selection lists appear frequently throughout CYDERIA 2006 and are generally easy to work with. You can type directly into a drop-down list, and in most cases, the list will attempt to locate a list item that matches what you have typed. For instance, in a drop down list containing the names of states if you type the letter 'i', the list will locate the first item starting with the letter 'i', which might be 'Iowa' therefore 'IA' would be displayed. Simply press {Tab} to accept the list item and your cursor will be moved to the next field. You can also select an item from the list and then press {enter}. To display list items you can press the {F4} button when you are in a drop-down list field or you can press the arrow on the right side of the drop-down list box. Either action will display the items contained within the drop-down list." & doubleFeed

                    ' This paragraph has no leading bullet, so on screen it reads as a
                    ' continuation of the drop-down paragraph before it, divided from it only by
                    ' doubleFeed. Add or drop the bullet on purpose when moving it.
                    Me.txtInfoBar.Text &= "Selection Lists are also available in various places throughout the software and provide the user with a means of selecting list item information as well. Fields having available selection lists are indicated by the presence of an asterisk on the right side of the text field’s label, as shown below. Typically, items being displayed in the ‘Selection lists’ are configurable by the user, whereas items displayed in combobox or drop down lists are not." & doubleFeed

                    ' The topic's last paragraph still ends with doubleFeed, so the finished text
                    ' ends in a separator after the final sentence. The next topic begins with =,
                    ' so that separator is discarded when the selection changes.
                    Me.txtInfoBar.Text &= "•Data validation errors are often displayed when minimally required data has not been entered in the current form. On receiving these types of errors, the user must enter data into the required field before continuing. An example of data validation errors is shown below." & doubleFeed


                ' Select Case compares whole strings, so "Usage Report" does not also catch "Usage
                ' Report Listing". Each of the two labels needs its own exact list item.
                Case "Usage Report"

                    ' The opening = discards whatever the panel held. That includes a partial
                    ' topic left behind when an earlier selection failed part-way and was reported
                    ' by the Catch.
                    Me.txtInfoBar.Text = "•About the Usage Report Form- The Usage Report form is where all information about a specific K-9 Usage is recorded. K-9 Usage reporting is important as it records important information that is specific to the use of the K-9 for court related activities as well as for statistical analysis purposes. These reports also help to show a K-9’s reliability in the field and can be useful in obtaining search warrants based on the K-9’s indication. Usage reports also assist the handler in maintaining vital information about the suspects, witnesses, victims and vehicles that were involved in the incident that is being recorded." & doubleFeed

                    ' Each field description here is its own &=, so a field can be added, dropped
                    ' or moved by handling one statement. The bullet character at the start of
                    ' each string is what marks it as a list entry on screen.
                    Me.txtInfoBar.Text &= "•Agency Case # - An agency assigned case number can be entered here. Or, if none has been assigned the user can click the button directly to the right of the ‘Agency Case #’ field, which will cause the system to create a unique Usage # for the report automatically." & doubleFeed

                    ' Most of this time-entry wording appears again in the Training Report topic.
                    ' The two are separate literals, so a wording change has to be made in both to
                    ' keep the topics consistent.
                    Me.txtInfoBar.Text &= "•Time information - There are three pertinent times - Dispatch, Arrival and Cleared times. When entering times the user may enter the time as either regular time or military time. The user MUST however, enter either AM or PM if not entering time in military format. When entering a one digit number such as 9 for 9:00 AM, you must enter the number as two digits, I.e. '09'. The user also may also press the respective time field’s calendar button to open a date/time selection tool that will assist the user in entering date and time data." & doubleFeed

                    ' This literal mixes straight quotes around 'Narcotics Search' with curly
                    ' quotes around other names. Both kinds are plain characters inside the string
                    ' and have no effect on the code.
                    Me.txtInfoBar.Text &= "•Type of Usage – This field depicts the overall reason for the K-9 usage. For example, select 'Narcotics Search' for any narcotics related usage to include searches for narcotics in vehicles, buildings, aircraft, boats ship, etc. The location description (i.e. vehicle, Public building, etc.) will be designated in the 'activities' portion of the Usage record. Information is entered into this field via a selection list that is displayed when the user’s cursor enters the text field or when the user double clicks inside the field. The items displayed in the selection list for this field are user configurable from within the ‘Selection List Maintenance’ form." & doubleFeed

                    ' A space sits just before the closing quote, and the panel receives that
                    ' space followed by doubleFeed. Whitespace inside the strings is reproduced
                    ' exactly, because nothing here trims it.
                    Me.txtInfoBar.Text &= "•District - District names or codes can be added to the district selection list via the ‘Selection List Maintenance’. form This is intended for larger cities, but can also be used to portray portions of a County or portions of a State. " & doubleFeed

                    ' Even this short entry goes through the full read-and-rewrite of Text. The
                    ' cost of each &= grows with the amount of text already in the panel.
                    Me.txtInfoBar.Text &= "•Request method - This field depicts how the K-9 handler was contacted in reference to the current usage. Information is entered into this field via a Selection list." & doubleFeed

                    ' The example street address belongs to the help sentence only. Nothing in
                    ' this handler parses, stores or validates it.
                    Me.txtInfoBar.Text &= "•Address of Usage - A description of where the usage occurred, usually referring to a complete street address; i.e. 100 N Main St., but can refer to a street or area description as well." & doubleFeed

                    ' Keeping a one-sentence entry as its own append lets it be removed without
                    ' editing the entries on either side.
                    Me.txtInfoBar.Text &= "•City where usage occurred - Enter the name of the city or County where the usage occurred." & doubleFeed

                    Me.txtInfoBar.Text &= "•Requesting Agency and Officer - These fields show who initially requested the use of the K-9." & doubleFeed

                    ' The example here is marked with straight single quotes while other entries
                    ' use curly ones. Either kind is a plain character inside the literal.
                    Me.txtInfoBar.Text &= "•Request for - In brief, this is what kind of usage was originally requested. For example, 'Vehicle Search' might be a typical entry here." & doubleFeed

                    ' The narrative paragraph closes the Usage Report topic. Unlike the field
                    ' entries above it, it has no bullet, and it keeps doubleFeed like every
                    ' statement in this Case.
                    Me.txtInfoBar.Text &= "About Usage Report Narrative- The narrative field is where the handler will enter an in-depth narrative describing the current usage record. Scroll bars will appear when necessary and the field will allow a large amount of information to be entered. Spell Check and Grammar Check is only available to those who have the Full version of Microsoft Word installed. Your narrative should be complete enough to recount every important detail about the K-9 Usage at a later date, should it be necessary in court later." & doubleFeed

                ' The matching label is "Usage Acts". The heading written at the start of the
                ' paragraph has no effect on which item selects this topic.
                Case "Usage Acts"

                    ' This opening paragraph has no bullet, and each field entry appended after it
                    ' starts with one, so on screen it reads as the introduction.
                    Me.txtInfoBar.Text = "Usage Activities -Usage Activities are records that are attached to the Usage Report record itself. These activity records record what actually occurred during the Usage event .For instance, you may have created a Usage Report for a ‘Fleeing Criminal’. And, during this usage event, you actually performed an area search and a separate building search. The activities would be recorded in the Usage Activity form. You may include as many Usage activities for any one Usage Report as you please. However, you should have at least one Usage Activity for each Usage Report." & doubleFeed

                    ' The bullet and the en dash are stored in the source as typed and reach the
                    ' panel unchanged.
                    Me.txtInfoBar.Text &= "•Usage Activity Type – This field records the Type of activity performed such as ‘Narcotics search’ or ‘Area Search’. This field is filled by a selection list and the list items are configurable by the user in the Selection List Maintenance form." & doubleFeed

                    ' The parenthesised (1) is literal text. This handler reads and sets no amount
                    ' value.
                    Me.txtInfoBar.Text &= "•Amount - This field records the amount of this type of activity that was performed. Normally, this should be (1) as each activity was probably performed in a different location, etc." & doubleFeed

                    Me.txtInfoBar.Text &= "•Location code -This field will records the location type where the general usage activity occurred. For instance, if a track of a fleeing suspect occurred primarily in a residential area, you could select ‘Residential Area’ as the location." & doubleFeed

                    ' Nearly the same weight paragraph appears in the Training Acts topic. It
                    ' describes a conversion done elsewhere; this handler performs no conversion
                    ' and only displays the words.
                    Me.txtInfoBar.Text &= "•Wgt/ Wgt Unit - These fields allow the handler to enter substance weights in Kilos, Pounds, Ounces or Grams. CYDERIA 2006 automatically converts all of these measurements into portions of a pound so that weights can be tracked accurately in summary reports. The weight in LBS box is locked and cannot be changed by the handler." & doubleFeed

                    Me.txtInfoBar.Text &= "•Overall Search Results- This field allows the handler to indicate whether or not an indication is substantiated by a find, other information or not at all." & doubleFeed

                    ' Notes is the final entry of the Usage Acts topic, and like each of this
                    ' Case's seven statements it ends with doubleFeed.
                    Me.txtInfoBar.Text &= "•Notes- This field is a limited space field that allows abbreviated notes about the current activity." & doubleFeed

                ' "Training Report" and "Training report Listing" differ in case as well as
                ' length. Both labels must match their own list items exactly.
                Case "Training Report"

                    ' The Training Report topic opens with a bulleted paragraph followed by an
                    ' unbulleted one. The order of these two statements decides which one reads as
                    ' the heading.
                    Me.txtInfoBar.Text = "•Entering New Training Records – You can add a new Training Record by either clicking the ‘New Training Record’ button on the Usage Report Listing Form or by clicking the ‘Add New Training Record’ button on the Training Record form itself. When a new record is created, the system will automatically insert some known information such as the handler’s name and the K-9’s name. If the K-9’s name is not inserted automatically, then you must set the handler’s ‘Primary K-9’ by going to the ‘User Setup’ menu item on the main menu and selecting a K-9 for this handler." & doubleFeed

                    ' This unbulleted paragraph, which compares records with activities, has to
                    ' stay after the opening paragraph and before the Ref. # entry to keep that
                    ' reading order.
                    Me.txtInfoBar.Text &= "A training record can incorporate training that occurred in one single session or over an entire day. Each different training activity does not require a  separate training record. Each Training record itself can document many different ‘Training Activities’. So, for instance, if you go to a training location and perform three different narcotics searches and a track, you simply create one Training Record and then create an activity within that Training Record for each actual training activity that you performed." & doubleFeed

                    ' The Ref. # entry mirrors the Agency Case # entry of the Usage Report topic.
                    ' They are independent literals, so changing one leaves the other as it is.
                    Me.txtInfoBar.Text &= "•Ref. # - An agency assigned case or training record number can be entered here. Or, if none has been assigned the user can click the button directly to the right of the ‘Ref #’ field, which will cause the system to create a unique reference # for the report automatically." & doubleFeed

                    ' Apart from naming Start and Finish instead of three times, this paragraph
                    ' matches the time paragraph of the Usage Report topic. Both are hard-coded,
                    ' so keep them in step by hand.
                    Me.txtInfoBar.Text &= "•Time information - There are two pertinent times - Start and Finish times. When entering times the user may enter the time as either regular time or military time. The user MUST however, enter either AM or PM if not entering time in military format. When entering a one digit number such as 9 for 9:00 AM, you must enter the number as two digits, I.e. '09'. The user also may also press the respective time field’s calendar button to open a date/time selection tool that will assist the user in entering date and time data." & doubleFeed

                    ' Straight quotes mark 'Narcotics Detection' and curly quotes mark
                    ' ‘Multi-Purpose’. Both are ordinary characters in the string.
                    Me.txtInfoBar.Text &= "•Tng. Type – This field depicts the overall type of training session that occurred. For example, select 'Narcotics Detection' if the training session simply consisted of narcotics detection training. Many training sessions will involve many different types of training within a single session. It is suggested that you select ‘Multi-Purpose’ for these types of training sessions. This field is filled by a selection list which will be displayed when you either enter the field or double click your cursor in the field." & doubleFeed

                    ' The space before the closing quote is kept and is followed by doubleFeed.
                    Me.txtInfoBar.Text &= "•Location – Here, the user simply states where the training primarily occurred. A typical entry may be ‘City water Dept. basement’ or ‘Central High School’. " & doubleFeed

                    Me.txtInfoBar.Text &= "•Basic Explanation of Training – Very simply, and in short, what did you do? An example may be as follows: ‘Performed a short obedience session followed by an evidence recovery find’. You will go into more details about the training session in the Narrative itself." & doubleFeed

                    ' The double space after 'selections.' inside the literal appears in the
                    ' panel, because the text is shown exactly as written.
                    Me.txtInfoBar.Text &= "•Weather factors include temperature, primary wind direction, primary ground condition and two weather condition selections.  This information is kept for reference purposes only, but often times may assist in the credibility of the training the Handler and the K-9 receive." & doubleFeed

                    ' This is the longest paragraph of the Training Report topic, held in one
                    ' literal on a single source line. To break it across lines, split it into
                    ' pieces joined with &, which allows an implicit line continuation after the
                    ' operator.
                    Me.txtInfoBar.Text &= "•Class Information tab – The two fields in the ‘Class Information’ tab are only used when you wish to enter classes into your database.  Classes can be entered into your training records.  Simply select Classroom as the training session type and then enter the record as you would normally, with only a couple of exceptions.  Press on the ‘Class Info’ tab to enter the class name and a description of the class.  The other exception is that you do not need to enter any activities for a classroom training record.   ANY law enforcement related class should be entered as a documented 'Training Record'.  Classroom records are not intended to be limited to K-9 related courses.  To effectively track classroom training time for listed classes, you should enter one record per class day.  This would not be feasible for longer classes such as Law Enforcement Basic Training.  However, it is recommended that a handler entering a three-day class could enter three different records, with a Day 1, Day 2 designation." & doubleFeed

                    Me.txtInfoBar.Text &= "•Compensation Information – this area is not intended to track a handler’s complete work hours.  It is simply intended to track whether or not the handler has been compensated, in any way, for time-spent training.    The user can designate training time as On-Duty Compensated (default), Off-Duty Compensated or Off Duty Uncompensated.  There may also be occasions where the handler is compensated for only a portion of time that was spent training.  In this instance, the handler can select the Off-duty Compensated option and then change the compensated timer field to the amount that actually was compensated." & doubleFeed

                    ' The narrative paragraph is the last of the Training Report topic and ends
                    ' with doubleFeed. The next Case label starts a separate topic.
                    Me.txtInfoBar.Text &= "•Narrative – The Narrative section allows the user to describe the Training session, including any corrections given in depth. Spelling and grammar check is available if the computer has Microsoft Word installed." & doubleFeed

                ' Training Acts is built from one = and thirteen &= statements. Each of them ends
                ' with doubleFeed, so the finished text always ends with a separator.
                Case "Training Acts"

                    ' This opening paragraph states a requirement about printing that nothing in
                    ' this handler enforces. It is help text only, and the = discards the previous
                    ' topic before writing it.
                    Me.txtInfoBar.Text = "•Training Activities – Training Activities record the actual breakdown of the activities that were performed during the training session itself. If you hid three separate narcotics hides, then you should probably create three separate training activities. Once activities have been entered, they will show up in the activities list.  At least one activity must be entered for each training record or the record will not print properly." & doubleFeed

                    Me.txtInfoBar.Text &= "•Training Activity Type– This field describes the type of activity performed and should be something like ‘Narc-Marijuana’ or ‘Aggression’." & doubleFeed

                    ' The ‘1’ and ‘3’ are example values within the text. No amount field is read
                    ' or written here.
                    Me.txtInfoBar.Text &= "•Amount – Normally this field will be set at ‘1’. However, there may be cases where you performed three vehicle searches, lets say, where there were no narcotic hides present. In this instance you could create one activity record and indicate ‘3’ for the amount." & doubleFeed

                    Me.txtInfoBar.Text &= "•Unit description - This field provides more descriptive information about the activity type. For instance, it may portray that these activities were marijuana 'finds'. For obedience, 'session' could be selected. This way your activity summary might display that you performed five ‘Obedience sessions' during a month’s time. The unit description list information is filled by use of a selection list and the codes can be altered by the user from within the ‘List Maintenance’ form." & doubleFeed

                    ' This weight paragraph and the one in Usage Acts are independent copies.
                    ' Rewording one leaves the other untouched.
                    Me.txtInfoBar.Text &= "•Subst. WGT, Wgt. – This field allows the handler to enter training substance weights in Kilos, Pounds, Ounces or Grams. CYDERIA 2006 automatically converts all of these measurements into portions of a pound so that weights can be tracked accurately in summary reports. The weight in LBS box is locked and cannot be changed by the handler." & doubleFeed

                    Me.txtInfoBar.Text &= "•Bake/ Hide time - This is simply the amount of time that the substance was allowed to sit after being hidden." & doubleFeed

                    Me.txtInfoBar.Text &= "•Hide location - This field is very important and adds further descriptive information to the training activity. This field, for instance, might designate the marijuana hide as having taken place in a vehicle, or building etc. This allows the user to create reports later showing, for instance, how many marijuana hides the K-9 has trained on in vehicles as opposed to inside of buildings. The location code list can be changed via the Information Management form." & doubleFeed

                    Me.txtInfoBar.Text &= "•Location code – This shows the general area where the hide or training occurred, such as in an ‘Open Area’ or ‘Public Building’. This field is filled by a selection list that can be altered by the user." & doubleFeed

                    Me.txtInfoBar.Text &= "•Proficiency - This field is used indicate the type of success achieved by the K-9 such as ‘Positive Alert’ or ‘Handler assisted find’." & doubleFeed

                    ' Each checkbox entry is a separate append, so the properly-located and
                    ' released-bite descriptions can be reordered independently.
                    Me.txtInfoBar.Text &= "•Properly located checkbox - This can be used to show whether the item was located properly. This can be used for narcotics, accelerants, tracks, building search explosive detection, or any other activity where the K-9 has to locate an item." & doubleFeed

                    Me.txtInfoBar.Text &= "•Released bite checkbox - Since it is so important that a K-9 release when directed or trained, this box was created to track this action in training." & doubleFeed

                    Me.txtInfoBar.Text &= "•Activity notes - This field allows very brief notes to be entered about each specific activity that is entered." & doubleFeed

                    ' Height and Depth are adjacent one-line entries kept as separate appends, so
                    ' either can be dropped without editing the other.
                    Me.txtInfoBar.Text &= "•Height - This field is to record the height of narcotics or other applicable finds." & doubleFeed

                    ' Depth is the final entry of Training Acts and keeps its doubleFeed, like the
                    ' rest of this Case.
                    Me.txtInfoBar.Text &= "•Depth - This field is to record the depth of narcotics or other applicable finds." & doubleFeed

                ' Usage Report Listing is one = and six &= statements, all ending with doubleFeed.
                Case "Usage Report Listing"

                    ' This opening paragraph has no bullet, and each listing paragraph appended
                    ' after it starts with one.
                    Me.txtInfoBar.Text = "Usage Reports are designed to document any actual work of the K-9.  In brief, any time the K-9 exits the police vehicle for a working reason, the activity can be documented as a ‘Usage’.  For each ‘Usage’ report, the officer may have performed several activities.  For example, the officer may have been dispatched to a burglary in progress.  The K-9 team may have searched a building, a field and tracked the suspect(s).  Each of these activities may be entered as a separate ‘Usage Activity’ for one ‘Usage’ report." & doubleFeed

                    ' The ‘Show Me...’ wording recurs across several topics as separate literals.
                    ' Renaming that button in the help means finding every copy across the Cases.
                    Me.txtInfoBar.Text &= "•Displaying the desired Usage Records- When opened, the Usage Listing Form shows a listing of usage reports that can be viewed and edited.  By default, the listing of Usage reports displays records for the currently logged in handler. Use the ‘Show Me...’ button to display records according to various criteria such as ‘By Handler’ or ‘By Type’. Sub filters may be selected during this process as well so that you can actually select records using filters such as ‘By Handler/This Month’.  Once you have selected the requested criterion, a selection list, if necessary, will be displayed to complete the criteria for the requested filter." & doubleFeed

                    ' The literal ends with a space ahead of doubleFeed, and the panel keeps that
                    ' space.
                    Me.txtInfoBar.Text &= "•Displaying Narrative details- Toward the upper right hand corner is a ‘Narrative Details’ radio button selection.  The user may select to hide or display the details of each individual record’s narrative by changing the settings of this option. This allows the user to more easily scan Usage records without actually going into the records itself. " & doubleFeed

                    ' Sorting is described here, not performed. This handler affects only the
                    ' panel text and no listing.
                    Me.txtInfoBar.Text &= "•Sorting and Selecting Usage Records- After you have displayed the Usage Report Records that you have chosen to display in the Usage Listing form, you can navigate to any listed record by either double clicking the record in the list itself, or by clicking the ‘GO’ link for the desired record. Clicking of the headers of the various list fields will sort the listing of Usage records by the clicked field. Clicking the same header again will sort the list by that field in the opposite direction (i.e. Ascending or descending order)." & doubleFeed

                    ' The capitalised reference to basic report functions is plain wording and
                    ' selects nothing. Topics are chosen only through lstInfoBar, and the reports
                    ' topic's label is Printing Basic Reports.
                    Me.txtInfoBar.Text &= "•Creating The basic Usage summary report-  Clicking the ‘View Report’ button at the top of the Usage Listing form will open a printable report showing summary Usage report information. The information displayed in the report is directly reflective of the records that are displayed in the Usage Listing forms grid pane. So in essence, if you want to show a Usage Summary showing all records for a certain handler for the current month, you would first use the ‘Show Me...’ function to display the records that you desire and then simply click the 'View Report' button to create a report using those displayed records. See BASIC REPORT FUNCTIONS for more information about interacting with the various reports throughout the CYDERIA 2006 software." & doubleFeed

                    Me.txtInfoBar.Text &= "•Adding new Usage Records- From the Usage Listing Report click the ‘New Usage Record’ button to create a new Usage record. If already in the Usage Record itself, simply click the ‘Add New Use Record’ to add a new report. In either instance, a new usage record will be created and the system will pre-enter some basic information for you." & doubleFeed

                    ' Deletion is described here only. This handler writes panel text and deletes
                    ' nothing.
                    Me.txtInfoBar.Text &= "•Deleting Usage Records from the Usage Listing form- A Usage Report that is displayed in the Usage Listing forms grid pane can be deleted by selecting the record and clicking the ‘Delete’ button or by alternately right clicking the record and clicking ‘Delete Selected Record’ from the sub menu that appears. Once records are deleted, they cannot be recovered." & doubleFeed

                ' This label has a lowercase "report". Under a binary comparison it matches only a
                ' list item written the same way, while "Training Report" above has a capital R.
                Case "Training report Listing"

                    ' The Training report Listing topic opens with a bulleted overview, then two
                    ' unbulleted paragraphs, then bulleted feature entries, in the order of these
                    ' statements.
                    Me.txtInfoBar.Text = "•About Training Reports and the Training Report Listing Form – The documentation of K-9 Training is one of the most important aspects of properly maintaining a K-9 Team. Proper Training documentation assists the handler in criminal court cases involving the K-9, helps to defend against lawsuits when a party accuses the K-9 Team of misusing the K-9, can help a department justify the need for the K-9 to those who might think otherwise and can help the K-9 supervisor/ agency supervisors see that the Team is performing the necessary training." & doubleFeed

                    ' This unbulleted paragraph sits between the bulleted overview and the pointer
                    ' to the Usage Report Listing topic. Moving it changes that reading order.
                    Me.txtInfoBar.Text &= "It is good practice to enter training records on the day that the training occurs so that information is properly entered into the database and not forgotten or lost. You should log all training, even if the training simply consists of an obedience session during a potty break." & doubleFeed

                    ' The Usage Report Listing topic this paragraph points to is a separate Case.
                    ' The user reaches it only by selecting its own list item.
                    Me.txtInfoBar.Text &= "The Training record Listing Form by default displays all Training Records that have been entered by the currently logged in handler. Like the Usage Report Listing Form, the records that are displayed can be controlled by using the ‘Show Me...’ button. See the section on ‘Usage Report Listing Form’ for more information as this form acts the same as the Training Report Listing Form." & doubleFeed

                    Me.txtInfoBar.Text &= "•Displaying the desired Training Records- When opened, the Training Report Listing Form shows a listing of usage reports that can be viewed and edited. Use the ‘Show Me...’ button to display records according to various criteria such as ‘By Handler’ or ‘By Type’. Sub filters may be selected during this process as well so that you can actually select records using filters such as ‘By Handler/This Month’.  Once you have selected the requested criterion, a selection list, if necessary, will be displayed to complete the criteria for the requested filter." & doubleFeed

                    ' This narrative-details paragraph is the training copy of the one in the
                    ' Usage Report Listing topic, with only the record type changed. Both literals
                    ' end with a space before doubleFeed.
                    Me.txtInfoBar.Text &= "•Displaying Narrative details- Toward the upper right hand corner is a ‘Narrative Details’ radio button selection.  The user may select to hide or display the details of each individual record’s narrative by changing the settings of this option. This allows the user to more easily scan Training records without actually going into the records itself. " & doubleFeed


                    ' The blank source lines above have no effect. The appends join in statement
                    ' order no matter how much space separates them in the source.
                    Me.txtInfoBar.Text &= "•Sorting and Selecting Training Records- After you have displayed the Training Report Records that you have chosen to display in the Training Listing form, you can navigate to any listed record by either double clicking the record in the list itself, or by clicking the ‘GO’ link for the desired record. Clicking of the headers of the various list fields will sort the listing of Training records by the clicked field. Clicking the same header again will sort the list by that field in the opposite direction (i.e. Ascending or descending order)." & doubleFeed

                    Me.txtInfoBar.Text &= "•Creating The basic Training summary report-  Clicking the ‘View Report’ button at the top of the Training Listing form will open a printable report showing summary Training report information. The information displayed in the report is directly reflective of the records that are displayed in the Training Listing forms grid pane. So in essence, if you want to show a Training Summary Report showing all records for a certain handler for the current month, you would first use the ‘Show Me...’ function to display the records that you desire and then simply click the 'View Report' button to create a report using those displayed records. See BASIC REPORT FUNCTIONS for more information about interacting with the various reports throughout the CYDERIA 2006 software." & doubleFeed


                    Me.txtInfoBar.Text &= "•Adding new Training Records- From the Training Listing Report click the ‘New Usage Record’ button to create a new Training record. If already in the Training Record itself, simply click the ‘Add New Training Record’ button to add a new report. In either instance, a new Training record will be created and the system will pre-enter some basic information for you." & doubleFeed

                    ' The final entry of this topic ends with doubleFeed. The Medical reports Case
                    ' that follows starts again from =.
                    Me.txtInfoBar.Text &= "•Deleting Training Records from the Training Listing form- A Usage Report that is displayed in the Training Listing forms grid pane can be deleted by selecting the record and clicking the ‘Delete’ button or by alternately right clicking the record and clicking ‘Delete Selected Record’ from the sub menu that appears. Once records are deleted, they cannot be recovered." & doubleFeed

                ' This label has a lowercase "reports" and matches only a list item written the
                ' same way.
                Case "Medical reports"

                    ' The Medical reports topic has two statements, this = and one &=, and both
                    ' end with doubleFeed.
                    Me.txtInfoBar.Text = "•About the Medical Records form – This form allows the officer to document information concerning veterinary examinations as well as medications, treatment and instructions for care provided to the K-9. The majority of functions within the K-9 Medical Reports form operate like that of the other major forms within CYDERIA 2006. This includes filter functionality and record exportation." & doubleFeed

                    ' Sending reminder data to the Daily Log is only described here. This handler
                    ' does none of it and only appends the description.
                    Me.txtInfoBar.Text &= "Vet Appointment Reminders – Vet appointment reminders can be set by using the ‘Set Appt. Reminder’ button. When clicked, the system will take information from the current record and send this information to the Daily Log where it will trigger reminder functionality." & doubleFeed

                ' Single-paragraph topics like this one assign once with = and end without
                ' doubleFeed. Before another paragraph is appended, a separator has to be added to
                ' the end of this string.
                Case "Expense Ledger"

                    ' This topic is a single assignment whose string is built before Text is
                    ' touched. If anything fails, the panel keeps the previous topic whole instead
                    ' of a partial one.
                    Me.txtInfoBar.Text = "About Expense Reports – The Expense Ledger allows the user to enter both incomes and expenses that are pertinent to the K-9 unit. This might include anything from actual K-9 unit expenses to donations received. The ‘Expense’ form acts like a ledger, allowing the user to create entries for both expenses and incomes such as donations given to the K-9 Unit."

                ' This is a one-sentence topic. It is assigned with = only, so it fully replaces
                ' any earlier text.
                Case "Certifications"

                    ' This one-sentence topic has no bullet and no separator, so the panel shows
                    ' exactly this sentence and nothing more.
                    Me.txtInfoBar.Text = "Use this form to track any certifications that the K-9 Team holds."

                ' This is a single assignment with no separator. Appending more paragraphs needs a
                ' doubleFeed at the end of this string.
                Case "Resume Report"

                    ' The double spaces between sentences are kept. The topic is one literal with
                    ' no trailing doubleFeed, so its text ends at its final period.
                    Me.txtInfoBar.Text = "•About Resume Reports – This form is designed to document information concerning successful applications of the K-9/K-9 Team.  A printable Resume report can be created from within this form that may be presented as documentation used in the application of search warrants, documenting probable cause to demonstrate the reliability of the K-9.  Record narratives should be written in a story type format that is readable and explains the actions of the dog that brought the K9 team to a successful conclusion."

                ' Daily Log/Reminders is built from one = and seven &=, and all but the last end
                ' with doubleFeed. The slash in the label is an ordinary character and part of the
                ' exact match.
                Case "Daily Log/Reminders"

                    Me.txtInfoBar.Text = "•About the Daily Log – The Daily Log/ Reminder form is a multipurpose form that primarily allows an officer to create a daily log which can record ANY activity performed by the officer. The officer can use the Daily Log as much or as little as they desire and the types of information stored in the Daily Log is numerous." & doubleFeed

                    Me.txtInfoBar.Text &= "The user can document vehicle stops, call response information, notes, field interview information etc. The user can also attach simple information about citations and arrests that may have occurred during the contact." & doubleFeed

                    Me.txtInfoBar.Text &= "In addition to the various information logging, the Daily Log/ Reminder form is also the location where reminders, such as a reminder of a court appearance or a training event, can be entered and modified." & doubleFeed

                    Me.txtInfoBar.Text &= "•Displaying Daily Log Records- By default, and because this is considered a ‘Daily’ log, the Daily Log form displays the log events for the current date. The user can change the records that are displayed by using the ‘Show Me...’ button to select the desired output." & doubleFeed

                    ' The ‘Vehicle Stop’ example is plain text. Entry types are not read from any
                    ' list here.
                    Me.txtInfoBar.Text &= "•Entry Type- This field indicates the overall entry type. The user can later search on this field to display, for instance, all records of the type ‘Vehicle Stop’." & doubleFeed

                    ' This long example about reference searches is a single literal. It describes
                    ' searching done by other forms; this handler only displays it.
                    Me.txtInfoBar.Text &= "•Reference- The reference field is completely user defined and information entered here is meant for future searches. In other words, if you were to perform a building search of a business on an alarm call, you could enter the name of the business and later, if you wanted to see how many times you had been to this business on various types of calls, you could search using the ‘Show Me...’ button and display all of the log entries that listed this business as a reference." & doubleFeed

                    ' This is the last Daily Log paragraph that ends with doubleFeed. The
                    ' citations paragraph after it depends on that separator to start a new
                    ' paragraph.
                    Me.txtInfoBar.Text &= "•Log Report- To create a printable log report, simply display the records that you wish to include in your report by using the ‘Show Me...’ button and then click the ‘View Report’ button to create the printable report." & doubleFeed

                    ' The Daily Log topic's final paragraph has no trailing doubleFeed. Any
                    ' paragraph appended after it needs a separator added here first.
                    Me.txtInfoBar.Text &= "•Citations and Arrests- Citation and arrest information can be added to the daily log record. This is, more or less, for the officers reference information allowing the officer to view past interaction with a subject."

                ' The contacts topic is a single long string assigned once. It has no separator to
                ' build on.
                Case "Contacts Form"

                    ' All of this topic's guidance is in one literal. To split it into paragraphs,
                    ' end this string with doubleFeed and move the remaining sentences into &=
                    ' statements.
                    Me.txtInfoBar.Text = "About Contacts in CYDERIA 2006- The ‘Contacts’ form allows the users of CYDERIA 2006 to keep a collective listing of Contacts that are accessible through CYDERIA 2006. These records could include contact information for other agencies or officers, court services, city, county or state services information, etc. To add a new contact record click the ‘Add Contact’ button, then fill out the appropriate information. Pay special attention to the ‘Entry Type’ field as records can later be searched according to their entry types. When entering information into this field, you will notice that the next time that you open the contacts list, the previously entered ‘Entry Types’ will be displayed in the list. A report showing an alphabetical listing of the displayed Contacts can be created by clicking the ‘View Report’ button. The user can display all records of a specific ‘Entry Type’ by clicking the ‘Show Me...’ button and selecting the desired entry type from the list."

                ' Printing Basic Reports is one = and three &=, and all of them end with
                ' doubleFeed.
                Case "Printing Basic Reports"

                    Me.txtInfoBar.Text = "•Accessing a printable Report- Basic reports in CYDERIA 2006 can be accessed by clicking the ‘Print Preview’ button (where available) at the top of any applicable data form. Once this button is clicked, a printable report, typically displaying the information that was displayed in the grid below at the bottom of the data form." & doubleFeed

                    ' The curly quotes around ‘What you see is generally what you get’ are part of
                    ' the text and do not affect where the string begins or ends.
                    Me.txtInfoBar.Text &= "•Changing Report information- In CYDERIA 2006 reports, ‘What you see is generally what you get’. In other words, if the data displayed in the form shows all Usages for this month, that is exactly what will be displayed when the respective report is generated. If the information that is displayed in the data form is changed while the report is open, the report ‘Refresh’ button will update the information in the report to the updated data." & doubleFeed

                    ' A printing workaround is described in words only. The handler sends nothing
                    ' to a printer.
                    Me.txtInfoBar.Text &= "•Printing the report- Due to a known error that is still being reconciled, you must click the ‘Print Layout’ button and then click the ‘Printer’ icon to actually send the report to the printer of your choice." & doubleFeed

                    Me.txtInfoBar.Text &= "•Exporting Report Information- CYDERIA 2006 allows for any report to be exported to either .pdf format or excel format and then to be saved to any desired location. Simply click the ‘Save’ button (Floppy disk icon) and select then desired export format." & doubleFeed

                ' The Use of Force topic is one = and two &=, all ending with doubleFeed. The two
                ' blank source lines before the = add nothing to the text.
                Case "Use of Force Report"


                    Me.txtInfoBar.Text = "•About the Use of Force Report- Use of Force reports allow the crucial documentation of incidents of K-9 use of force. Any time a K-9 use of force has occurred, special information about the incident should be recorded in a use of force report. One Use of Force report must be completed for each suspect affected by the use of force. The user may enter an unlimited amount of Use of Force reports for any one Usage report." & doubleFeed

                    Me.txtInfoBar.Text &= "•Officers Involved- The Use of Force report also stores the names of any officers that viewed the incident or were present or otherwise involved. Once you have entered the information in the main part of the report, you can add officers to this list by clicking the ‘Add New Officer’ button. Be sure that you click ‘Save’ in the officer’s involved area before leaving the report." & doubleFeed

                    ' The narrative paragraph finishes this topic and keeps doubleFeed, like the
                    ' two paragraphs before it.
                    Me.txtInfoBar.Text &= "•About the Use of Force Narrative- The Use of Force Narrative is one of the most important parts of the Use of Force Report. CYDERIA 2006 allows the user to either create and store a completely new narrative or to import the narrative from the main portion of the Usage report itself. To import the narrative, simply click the ‘Import Narrative from Usage Report’ button that is located on the ‘Narrative’ tab of the Use of Force Report." & doubleFeed

                ' The label is spelled "NamBase Information" and must stay identical to its list
                ' item. The paragraphs' own spelling of NameBase takes no part in the match.
                Case "NamBase Information"

                    ' The NameBase topic opens with an unbulleted paragraph, and each of the four
                    ' entries appended after it starts with a bullet.
                    Me.txtInfoBar.Text = "About the NameBase form – The NameBase form is, more or less, a name lookup form. You will find all of the names that have been entered into CYDERIA 2006, stored here." & doubleFeed

                    Me.txtInfoBar.Text &= "•Adding NameBase names- To add a new name to the NameBase form, simply click the add new name button. A new record will be created for you." & doubleFeed

                    Me.txtInfoBar.Text &= "•Adding or editing addresses- To add an address or edit an existing address, click the ‘Edit Address’ button. This will unlock the locked fields, allowing for data entry." & doubleFeed

                    Me.txtInfoBar.Text &= "•Displaying NameBase names- When you first open the NameBase form, no names will be displayed in the name list. To locate an existing name either type the last name in the field above the name list or click the ‘Show All Names’ button to display all of the names in the NameBase database. Select a name to display the details in the information fields to the right." & doubleFeed

                    ' Inserting a name into a calling form is only described here. This handler
                    ' transfers no data.
                    Me.txtInfoBar.Text &= "•Inserting information from NameBase to another form- Once you have either selected an existing name or entered the information for a new name and are satisfied with the information displayed, simply select the ‘Insert Subject’ button to insert the name information to the calling form." & doubleFeed

                ' The vehicle topic is one = and one &=, both ending with doubleFeed.
                Case "Usage Vehicle Information"

                    Me.txtInfoBar.Text = "•About Usage Vehicle Information- The ‘Vehicles’ form is accessed from within the Usage report/Vehicles tab by clicking the ‘Add/ Edit Vehicles’ button. This form tracks information about any vehicles that were involved in the Usage incident. For instance, you would want to record information about a vehicle searched by the CYDERIA or involved in a pursuit where the K-9 was involved in a track, etc." & doubleFeed

                    ' Two spaces follow the first sentence inside this literal and are shown as
                    ' written.
                    Me.txtInfoBar.Text &= "CYDERIA 2006 allows for an unlimited number of vehicles to be entered in conjunction with a Usage Report.  Owner/Operator names within the Usage Vehicle records can be looked up or entered from the LE NameBase form." & doubleFeed

                ' Both slashes in this label are part of the exact text that has to match the list
                ' item.
                Case "Arrests/Citations/Warnings"

                    ' Unlike the Expense Ledger, Certifications, Resume Report and Contacts
                    ' topics, this single-statement topic ends with doubleFeed, so another &=
                    ' could follow directly. Its wording overlaps the Daily Log's last paragraph,
                    ' but the two are separate literals.
                    Me.txtInfoBar.Text = "•Citations and Arrests- Citation and arrest information can be added to and accessed from  the daily log record. This is, more or less, for the officer’s reference information allowing the officer to view past interaction with a subject. Subject information for the citation form is taken from the NameBase form when you click on the magnifying glass button." & doubleFeed

                ' K-9 Profiles is one = and one &=, both ending with doubleFeed. The blank lines
                ' after the second statement add nothing.
                Case "K-9 Profiles"

                    Me.txtInfoBar.Text = "•The ‘K-9 Profile’ form can be accessed from the Main Menu as well as from within the ‘User Profile’ form. To access the 'k-9 Profiles’ from the Main Menu press the ‘Tools/Settings/K-9 Setup’ on the Main Menu." & doubleFeed

                    ' Registration is mentioned in the text only. This handler checks no
                    ' registration and shows the same text either way.
                    Me.txtInfoBar.Text &= "•Click the ‘Add New K-9’ button to create a new K-9 Profile record and add the information that is pertinent to the K-9. Click the close button when you are finished to save the data and return to the Main Menu form. CYDERIA 2006 allows for an unlimited number of K-9 profiles to be created once the software is registered." & doubleFeed


                ' User Profiles opens with an = whose literal holds a tab. It is followed by two
                ' &= paragraphs that begin with a bullet and no tab.
                Case "User Profiles"

                    ' A literal tab character follows the bullet inside the string. Its width on
                    ' screen depends on the text control's tab handling, and it is part of the
                    ' text if the panel is copied.
                    Me.txtInfoBar.Text = "Setup a New User Profile- •	Each user that will need access to CYDERIA 2006 will need to have a user account set up for them. To access the User Profiles form, Click the ‘Tools’ tab on the Menu bar at the top of the Main Menu page, then ‘Settings’ and then ‘User Setup’. The User Profile form will be displayed, allowing any level 2 user to modify the User Profiles." & doubleFeed

                    ' Two spaces separate the sentences inside this literal and are displayed
                    ' unchanged.
                    Me.txtInfoBar.Text &= "•Clicking ‘Add a User’ will generate a new User Profile record, as seen below.  Enter your user name and password.  A new user is automatically given level 2 user rights. These rights may be adjusted, as administration deems appropriate." & doubleFeed


                    ' This long paragraph ends the User Profiles topic with doubleFeed. The blank
                    ' source line above it adds nothing to the text.
                    Me.txtInfoBar.Text &= "•Fill in all pertinent information in all sections. Once a user has been entered in the database, you may select his/her information from the ‘List of Handlers currently entered’.  It is recommended that the ‘User name’ field be the same as the ‘Person’s name’ or ‘Handler’s name’ field. Also note that a K-9 should be entered into the ‘Primary K-9’ field. Note that if no K-9 profiles have been created yet, you must do so first by clicking the ‘Manage K-9’s’ button. By setting the Primary K-9 for each K-9 handler, you are letting the software know which K-9’s name to insert on creating new Usage and Training records. If this is not set, then the handler’s K-9 will not be inserted by the system and one must be selected manually when each new record is created." & doubleFeed

                ' Training Aid Manager has two statements: an = that ends with doubleFeed and an
                ' &= that has none.
                Case "Training Aid Manager"

                    ' This paragraph ends with doubleFeed, so the append below starts a new
                    ' paragraph after its last sentence.
                    Me.txtInfoBar.Text = "•About the Training Aid Manager- The Training Aid Manager was created to assist the K-9 unit in tracking the various training aids used by the Unit. The user simply creates a new Training Aid Record by clicking the ‘Add Training Aid’ button and then entering the appropriate information. Creating Training Aid records allows the Team to track when and where each training aid came from as well as when and to who the aid was returned to after it’s usefulness has expired. This is particularly important when training with actual narcotics substances and can provide some liability assurance when a Team needs to prove the disposition of a substance that was used by the team previously." & doubleFeed
                    ' No separator ends this final paragraph, so the topic stops at its last
                    ' sentence. To add another paragraph, put doubleFeed at the end of this string
                    ' first.
                    Me.txtInfoBar.Text &= "After training aid record has been created, the user will find that the Aid type and the weight of the substance is available to the user when entering Training Activity records. By performing these acts, the user can create consistent records and may be able to determine and document that a dog’s inconsistency is related to a certain training aid."

                ' The backup topic starts with = and has two paragraphs. Only the first ends with
                ' doubleFeed.
                Case "Backing up your Data"

                    ' The first backup paragraph describes settings kept elsewhere, and nothing
                    ' here reads them. The Agency Settings topic, by contrast, reads
                    ' defaultDataRoot.
                    Me.txtInfoBar.Text = "Backup on Close- Each time the user exits CYDERIA 2006 the program will automatically back up the information documented if the ‘Backup on close’ check box is checked. You’ll find this option in the Agency Settings/ Backup Folder Information tab. You can also change the path where the data is backed up to here as well. To change the backup location you simply create or select a new folder itself, and do not need to designate any particular file. CYDERIA 2006 will make sure that all necessary backup files are copied to this folder for you." & doubleFeed

                    ' This is the last paragraph of the backup topic and carries no separator. A
                    ' further append would run on from its final sentence.
                    Me.txtInfoBar.Text &= "Perform a Manual Backup- Press the ‘Tools’ tab at the top of the opening frame press ‘Perform Backup’ to backup information from reports.  Upon exiting CYDERIA 2006, will prompt an automatic Backup of information/data entered."

                ' Usage Suspect Information is one = and three &=, and each statement ends with
                ' doubleFeed.
                Case "Usage Suspect Information"

                    ' The opening paragraph and the Subject Entry paragraph after it are bulleted.
                    ' The third paragraph has no bullet and continues the Subject Entry
                    ' description.
                    Me.txtInfoBar.Text = "•About Suspect Records- Suspect records allow the user to track information about any non-police party that was involved in any way with the current usage record. You can add suspect records for not only suspects, but victims, offenders, witnesses, etc. CYDERIA 2006 allows the user to attach as many suspect records to a usage as necessary and actually stores the information in two separate places. The information is stored in the CYDERIA 2006 database and is also stored in the NameBase database. By sending the suspect information to the NameBase database, CYDERIA 2006 allows the user to have a master copy of the information that will be available in future reports and will also, later, be available from other TordeLio software as well." & doubleFeed

                    Me.txtInfoBar.Text &= "•Subject Entry- During the data entry process, the user first enters the suspect or subject information into the NameBase database form. On completion of the initial data entry, the user then inserts the suspect information into the suspect/subject form itself (copied from the NameBase form by CYDERIA 2006)." & doubleFeed

                    ' This unbulleted paragraph is the longest in the topic and reads as the
                    ' second half of the Subject Entry paragraph above it. Keep the two together
                    ' when reordering.
                    Me.txtInfoBar.Text &= "To edit the fields within the Usage Subject Information form click the ‘Add New Subject’ button, or when first entering the Usage Subject Information form, the system will ask if you would like to enter a new records, if there have not been any records previously entered for the current Usage record. Adding a new subject will automatically open the NameBase LE- Name Entry and Lookup form. Here, click the ‘Add New Name’ button to create a new name record within the NameBase database itself. This database basically holds the entire list of names that have been entered into the new CYDERIA 2006 Software. If you believe that the name that you are about to enter has been previously entered into the system, you can look for this name by typing the complete ‘Last name’ of the subject in the field marked ‘Enter Last Name to fill names list’. The system will then locate any previously entered name records with that last name. You can then select the desired name if it is present. Once you have either created a new Subject name entry, or selected a previously entered name, simply click the ‘Insert Subject’ button to insert the subjects information into the ‘Usage Subject Information’ form itself." & doubleFeed

                    Me.txtInfoBar.Text &= "•Completing the Subject Information- Once you have inserted the desired name information into the ‘Usage Subject information’ form, select an ‘Entry Type’ and then complete the ‘Arrest Information’ for the subject’s record. The charges summary field is a limited field and is just meant to be a summary." & doubleFeed

                ' Visual Settings Options is one = and one &=, both ending with doubleFeed.
                Case "Visual Settings Options"

                    ' The literal starts with a bullet followed by a tab character, the same
                    ' prefix as the export options, so its first line is indented by whatever tab
                    ' handling the panel applies.
                    Me.txtInfoBar.Text = "•	Changing the looks of your software- CYDERIA software has the ability to change the colors and fonts of certain parts of the software, allowing the user to adjust some of the visual portions of CYDERIA 2006 to the preference of the user." & doubleFeed

                    ' Where visual settings are stored is only described here. This handler reads
                    ' no visual settings.
                    Me.txtInfoBar.Text &= "Click the ‘Edit’ button to select the desired color of the corresponding control. Click the font button to change the font and font size of the corresponding control.  These settings are stored in the User’s settings on the current computer. If using a USB drive, the user would have to reset these settings on plugging into a new computer." & doubleFeed

                ' The settings topic opens with =, and the settings read happens only in the third
                ' append. An error there leaves the first two paragraphs on screen.
                Case "Agency Settings and Database Options"

                    ' The menu path is written as plain text, so renaming a menu item does not
                    ' change this paragraph.
                    Me.txtInfoBar.Text = "•Accessing Agency Information and Database Settings- Press the ‘Tools’ menu item at the top of the Main Menu form, press ‘Settings’ then press ‘Agency Information’." & doubleFeed

                    Me.txtInfoBar.Text &= "•About Agency Information and Database Settings- The Agency Settings form is where many of the Agency and database related settings can be accessed. This form is more or less the main control panel for the software itself and allows the utilizing agency the ability to control where their data is located, where backup data is sent, database wide options, data export settings as well as registration and general agency information." & doubleFeed

                    ' defaultDataRoot is read from the application settings every time this topic
                    ' is shown, and its value is placed between the quotes. The help therefore
                    ' names the configured default folder, not a fixed path. For example, a
                    ' setting of D:\K9Data gives "...default location of ‘D:\K9Data’." If reading
                    ' the setting throws, the Catch reports it and the panel keeps only the two
                    ' paragraphs appended above.
                    Me.txtInfoBar.Text &= "•CYDERIA 2006 Path Settings- This tab controls information about where CYDERIA 2006 looks to find the database that contains your K-9 Records. This comes in handy when the database files are placed on a USB drive or in a central location, such as on a Network Server. You can ‘Browse’ to a location other than the default location of ‘" & My.MySettings.Default.defaultDataRoot & "’.  Note: If you choose to move your CYDERIA data to a different location other than the default location you should always move the entire folder as there are other databases within this folder that are used by the CYDERIA 2006 software." & doubleFeed

                    ' This append runs only after defaultDataRoot has been read without error. The
                    ' & operator turns a Nothing operand into an empty string, so a setting that
                    ' returns Nothing produces empty quotes in the text rather than an exception.
                    Me.txtInfoBar.Text &= "•Compacting your Databases- Each path settings tab contains a ‘Compact DB’ button. Click this button to compact the respective database. Compacting can increase the speed by which the software accesses data within the database itself." & doubleFeed

                    Me.txtInfoBar.Text &= "•LE NameBase Path Settings- LE NameBase is the database that acts as a central repository for subject name information.  This database of master names can allow users to share all suspect information. This separation of data will also, later, allow a user to interact with these names from future TordeLio software programs that are NameBase compliant." & doubleFeed

                    Me.txtInfoBar.Text &= "•Daily Log Path Settings- The Officer’s Daily Log is a new feature of CYDERIA 2006. This feature also utilizes a separate database for the storage of its respective information. If the Log feature is not being used, the path setting is irrelevant. If using the Daily Log feature, set the database path in the same manner that you set the other database paths." & doubleFeed

                    ' The capitalised warning is plain text inside the literal. This handler
                    ' restores nothing and only displays the warning.
                    Me.txtInfoBar.Text &= "•Restore Blank Databases- This function WILL OVERWRITE ANY DATA THAT RESIDES IN THE DEFAULT SYVITIX DATA FOLDER. This can be used to replace an existing database set and is particularly useful after testing the software with test records. This operation will not affect databases that have been moved to a server or USB drive. If the SYVITIX data folder is not present at all, this operation will create the folder and place all of the necessary databases within the folder. These databases will be blank, original databases." & doubleFeed

                ' Using USB Drives is one = that ends with doubleFeed, and no further paragraphs
                ' follow it.
                Case "Using USB Drives"

                    ' This paragraph writes the data folder location as literal text instead of
                    ' reading defaultDataRoot. A changed setting is reflected in the Agency
                    ' Settings and multiple-handler topics but not here.
                    Me.txtInfoBar.Text = "CYDERIA 2006 allows the user the ability to place a copy of the data folder (SYVITIX Data at C:\Program files) onto a USB drive or SD card to facilitate remote data entry. This allows the user a great amount of flexibility as to where he can view and edit his/ her data. Once the data folder has been copied onto the USB drive, the user must simply use the ‘select database’ link at login to set the database path to that of the USB drive. The user can then connect to his or her data on the USB drive on any computer that has an available USB slot and has the CYDERIA 2006 Software and runtime files installed." & doubleFeed

                ' This label starts with "For" and is mostly lowercase. Keep it identical to the
                ' list item, including case.
                Case "For a multiple handler setup"

                    ' The installation steps are separate appends in the order they must be
                    ' carried out. Reordering these statements reorders the instructions the user
                    ' follows.
                    Me.txtInfoBar.Text = "When preparing to perform an installation for more than one computer, you should do the following:" & doubleFeed

                    ' Each installation step starts with a lowercase o and a space as its list
                    ' marker, typed into the literal in place of a bullet character.
                    Me.txtInfoBar.Text &= "o Install CYDERIA 2006 to the first computer." & doubleFeed

                    Me.txtInfoBar.Text &= "o Create any necessary User and K-9 profiles." & doubleFeed

                    ' This step comes just before the statement that reads defaultDataRoot. If
                    ' that read throws, the panel shows only the introduction and these first
                    ' three steps.
                    Me.txtInfoBar.Text &= "o Make any desired changes to the Selection List Codes." & doubleFeed

                    ' This reads the same defaultDataRoot setting as the Path Settings topic, so
                    ' both topics name the same folder. Changing the setting changes both texts
                    ' without touching this code.
                    Me.txtInfoBar.Text &= "o Locate and copy the SYVITIX Data folder (" & My.MySettings.Default.defaultDataRoot & "). Paste this folder to the desired location on your agency’s server." & doubleFeed

                    ' Reaching this step means the setting read above succeeded. The remaining
                    ' steps are appended in order after it.
                    Me.txtInfoBar.Text &= "o If your handlers will be accessing their individual data from a USB drive, copy the SYVITIX Data folder onto the USB drives at this time as well." & doubleFeed

                    Me.txtInfoBar.Text &= "o Install the CYDERIA 2006 software to any computer or MDT that will require access to the CYDERIA 2006." & doubleFeed

                    ' The final step is the longest and ends with doubleFeed. The database file it
                    ' names is literal text and does not come from any setting.
                    Me.txtInfoBar.Text &= "o If using USB drives for remote data entry, instruct the handlers that they should always plug the USB drive into the computer and check the database path that is displayed on the login screen below the password box to make sure that the database path points to the WELDEFEN.mdb file on the USB itself (ie. Each handler must make sure that they are always entering data into the same database. If the database path is not set correctly then you must click on the ‘Select Database’ link and point the software to the correct database." & doubleFeed

                ' This label is a full sentence and must match its list item character for
                ' character.
                Case "Exporting data from the USB drive to another database"

                    ' The export topic opens with one long unbulleted paragraph, and every later
                    ' paragraph is appended to it in the order shown.
                    Me.txtInfoBar.Text = "Typically, users who access their records via a USB drive, also like to have their records copied to a centrally accessible location for both security reasons and so that supervisors can access and review those records. To accomplish this task in CYDERIA 2006, handlers who work from a USB drive can simply use the CYDERIA 2006 exportation features to send the records that they have created on their USB drives to the central database. In this manner, a large multiple handler agency could have several K-9 handlers that perform their K-9 record data entry on a USB drive (from home, on an MDT, etc.) and then export their records to the agency’s central CYDERIA 2006 database on a weekly, bi-weekly or monthly basis. In this manner, all of the records from the various handlers will be deposited in a central database where comparative review and reporting can be accomplished. Note that records must be ‘exported’ and cannot, at present, be imported." & doubleFeed

                    ' A space before the closing quote is kept ahead of doubleFeed.
                    Me.txtInfoBar.Text &= "Any type of record, such as Usage or Training, that can be exported, has a menu item at the top left of the form that reads ‘Record Maintenance’. It is with this functionality that the user can export the desired records to a central database. " & doubleFeed

                    ' Storing the export paths on the exporting computer is only described here.
                    ' This handler touches nothing but the panel text.
                    Me.txtInfoBar.Text &= "Setting up Export Paths- For the user to properly export K-9 records from a USB or other device, the user must designate the location of the receiving database so that CYDERIA 2006 knows where to send the data. These settings are accessed from ‘Tools/Settings/Agency information/Export Settings tab’. These path settings must be set before record exportation can be accomplished. These settings are stored on the exporting computer itself, not on the USB drive or in the database. This means that if handlers were exporting from their USB drives to a central database on two computers, these settings would have to be set on each of the two computers individually before exportation could occur on each respective computer." & doubleFeed

                    ' The count of primary databases is part of the text. Nothing here counts or
                    ' checks any database.
                    Me.txtInfoBar.Text &= "Selecting the records to be exported- Once the ‘Export Settings’ for the four primary CYDERIA 2006 databases have been set, the user can go into the form for the record type for which exportation is desired and prepare for the exportation process." & doubleFeed

                    Me.txtInfoBar.Text &= "When exporting records, CYDERIA 2006 only attempts to export those records that are currently being displayed in the form’s data grid listing. So, the user must first utilize the Show Me... menu item to select the records that are to be considered for exportation. And, with this in mind, the more records that are selected for the exportation process, the longer the process will take. So, the user should select only those records that the user believes have not yet been exported." & doubleFeed

                    ' This paragraph ends with vbNewLine rather than doubleFeed, so the three
                    ' option paragraphs start on the very next line under this heading.
                    Me.txtInfoBar.Text &= "Record Maintenance Options- After selecting the list of records to be considered for exportation, you have three options that you can use to affect the records. They are listed below:" & vbNewLine

                    ' Each option paragraph starts with a bullet and a literal tab. Keep that
                    ' pattern when adding or reordering options so the list stays aligned.
                    Me.txtInfoBar.Text &= "•	Export New Records- The ‘Export New Records’ function checks the receiving database to see if each selected record is already present. If the record is not present, CYDERIA exports the record and all of it’s child records to the external database. When exporting Usage records, the attached Usage Activities, suspects, vehicles and Use of Force reports are also exported automatically. When exporting Training records Training activities are automatically exported with the Training record itself as well." & doubleFeed

                    ' The overwrite option is the second of the three tab-indented options and
                    ' keeps the same bullet-and-tab prefix.
                    Me.txtInfoBar.Text &= "•	Export and Overwrite All- This function simply exports all of the records that have been selected for exportation. If the record already exists within the receiving database, the system overwrites the existing record with the one being exported." & doubleFeed

                    ' The third option closes this topic with doubleFeed. The two blank source
                    ' lines after it separate the Cases only in the source.
                    Me.txtInfoBar.Text &= "•	Select Blank Records for Deletion- This option reviews all records of the type being currently viewed and selects any record, which according to some basic criteria, appears to be an incomplete or blank record. Once these records are identified, the system gives the option to delete all of these records in a batch option or to delete the records one by one, leaving the option to skip certain records." & doubleFeed


                ' This label also has to match its list item exactly, including its lowercase
                ' words.
                Case "Duplicating Training Records to other handlers"

                    ' The duplication topic is one = and two &=, all ending with doubleFeed, and
                    ' the steps appear in statement order.
                    Me.txtInfoBar.Text = "There may be situations where a group training session occurs and all handlers in the group perform the same training. In this case one person can create the initial training record and then duplicate the completed or semi-completed record to other handlers." & doubleFeed

                    ' The straight single quotes around the menu text are plain characters inside
                    ' the double-quoted literal.
                    Me.txtInfoBar.Text &= "To perform this operation you must first create the record, including any training activities performed during the session. Then, from the Training Reports Listing, select the record from the list, if the record is new, it will likely be at the top. Once the row containing the record has been selected, right click on the row containing the record and select 'Duplicate this record to multiple handlers' from the menu." & doubleFeed

                    ' This last step finishes the duplication topic with doubleFeed. The blank
                    ' lines that follow add nothing to the text.
                    Me.txtInfoBar.Text &= "The Training Record Duplication utility will then open. Now, place checks in the check boxs next to the handlers that you wish to duplicate the selected record to and then click the 'Duplicate Current Record to Selected Handlers Now' button. The results of the duplication process will be shown in the results window when the process is complete. Each handler should then open the duplicated record using their respective logins and make any changes that are specific to them and their K-9" & doubleFeed


                ' Attaching Files is a single = that ends with doubleFeed, with no further
                ' paragraphs.
                Case "Attaching Files in CYDERIA 2006"

                    ' The literal opens with a bullet and a tab, like the export options and the
                    ' visual settings paragraph.
                    Me.txtInfoBar.Text = "•	CYDERIA 2006 allows for the ability to attach files such as photos of various types as well as Word Documents and Pdf documents. Simply click on any available ‘Files’ button/ Click ‘Add Photo/File’/ and then click ‘Browse to Select file’ from the pop-up selection window. Once you have located the file that you wish to attach, click the ‘Accept’ button. This will attach the photo or file to the current document." & doubleFeed

                ' This label ends with a space inside the quotes. That space is part of the match,
                ' so the list item must carry the same trailing space or this topic never appears.
                Case "Using the Daily Log to track Case Notes "

                    ' This introduction ends with a colon and doubleFeed. The three steps after it
                    ' begin with four spaces and a dash so they indent as a list.
                    Me.txtInfoBar.Text = "The user can us the daily log to track case investigation notes and then later, print those notes to a formal case notes report that displays all of the notes related to the case in a formal, date sorted report. To utilize Daily Log in this manner do the following:" & doubleFeed

                    ' The leading spaces are inside the literal and are kept, so each step is
                    ' indented under the introduction.
                    Me.txtInfoBar.Text &= "    -Enter each notable case activity that occurs making sure to use the same ‘Reference’ for each entry such as ‘case # 090909’. For instance, you might make an entry for the initial call, scene examination, witness contacts even court hearing information and results." & doubleFeed

                    ' The steps read in statement order: record entries, then filter them, then
                    ' print. Swapping these appends would swap the instructions.
                    Me.txtInfoBar.Text &= "    -Then, at any time, you can, from the Daily Log screen, select ‘Show Me/All by Reference’ to display on the information related to the case (in this example it is case # 090909)." & doubleFeed

                    ' This third step ends the topic with doubleFeed. The example case number it
                    ' mentions is plain text.
                    Me.txtInfoBar.Text &= "    -Now, simply click ‘View Report/Case Summary Report’ and a formal case report will be created for you listing a table of contents for all of the case entries as well as the entries themselves in chronological order. The report shown below is an example of what you can create using this method." & doubleFeed

                ' This is the last Case. A selection that matches none of the labels above falls
                ' through End Select and leaves the panel unchanged.
                Case "Bolo Entries"

                    ' The Bolo topic is one = and one &=, both ending with doubleFeed.
                    Me.txtInfoBar.Text = "The Bolo form allows the user to enter a variety of records to document and identify persons that must be watched for. For instance, persons with warrants, persons identified as drug transporters, missing persons, armed and dangerous, etc." & doubleFeed

                    ' The instruction paragraph uses the same four-space-and-dash indent as the
                    ' case-notes steps, so both topics format their steps alike.
                    Me.txtInfoBar.Text &= "    -Click the 'Bolo People' on the Main menu to open the form. Click the add button to either select an existing name from the NameBase form, or add a new name to use. Add the Bolo reason and notes and save the record. Use the 'Search' function to quickly search nameparts of those in the list." & doubleFeed

            End Select

        Catch ex As Exception

            ' The exception is not rethrown, so the list stays usable after an error. Only
            ' ex.Message is shown, not the exception type or stack trace.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

End Class
