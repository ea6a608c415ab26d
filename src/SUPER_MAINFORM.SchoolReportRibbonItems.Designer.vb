Partial Class SUPER_MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.BM_BOOKS_SUBCATEGORY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_ISSUE_BOOK
        '
        Me.BM_ISSUE_BOOK.Caption = "Issue Book"
        Me.BM_ISSUE_BOOK.Id = 14
        Me.BM_ISSUE_BOOK.ImageUri.Uri = "Zoom"
        Me.BM_ISSUE_BOOK.Name = "BM_ISSUE_BOOK"
        Me.BM_ISSUE_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_RETURN_BOOK
        '
        Me.BM_RETURN_BOOK.Caption = "Return Book"
        Me.BM_RETURN_BOOK.Id = 15
        Me.BM_RETURN_BOOK.ImageUri.Uri = "Strikeout"
        Me.BM_RETURN_BOOK.Name = "BM_RETURN_BOOK"
        Me.BM_RETURN_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_BOOKS_INFO
        '
        Me.BM_BOOKS_INFO.Caption = "Books Info"
        Me.BM_BOOKS_INFO.Id = 16
        Me.BM_BOOKS_INFO.ImageUri.Uri = "Squeeze"
        Me.BM_BOOKS_INFO.Name = "BM_BOOKS_INFO"
        Me.BM_BOOKS_INFO.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_UN_RETURN_BOOKS
        '
        Me.BM_UN_RETURN_BOOKS.Caption = "Un Return Books"
        Me.BM_UN_RETURN_BOOKS.Id = 17
        Me.BM_UN_RETURN_BOOKS.ImageUri.Uri = "SortAsc"
        Me.BM_UN_RETURN_BOOKS.Name = "BM_UN_RETURN_BOOKS"
        Me.BM_UN_RETURN_BOOKS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_BOOKS_ENQUIRY_INFO
        '
        Me.BM_BOOKS_ENQUIRY_INFO.Caption = "Books Enquiry Info"
        Me.BM_BOOKS_ENQUIRY_INFO.Id = 18
        Me.BM_BOOKS_ENQUIRY_INFO.ImageUri.Uri = "Customization"
        Me.BM_BOOKS_ENQUIRY_INFO.Name = "BM_BOOKS_ENQUIRY_INFO"
        Me.BM_BOOKS_ENQUIRY_INFO.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Import Book (excel)"
        Me.BarButtonItem11.Id = 19
        Me.BarButtonItem11.ImageUri.Uri = "SendBackward"
        Me.BarButtonItem11.Name = "BarButtonItem11"
        Me.BarButtonItem11.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_EXPORT_EXCEL_PROMOT
        '
        Me.BM_EXPORT_EXCEL_PROMOT.Caption = "Export Excel Promat"
        Me.BM_EXPORT_EXCEL_PROMOT.Id = 20
        Me.BM_EXPORT_EXCEL_PROMOT.ImageUri.Uri = "TimeLineView"
        Me.BM_EXPORT_EXCEL_PROMOT.Name = "BM_EXPORT_EXCEL_PROMOT"
        Me.BM_EXPORT_EXCEL_PROMOT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EC_EVANTS
        '
        Me.EC_EVANTS.Caption = "Events"
        Me.EC_EVANTS.Id = 21
        Me.EC_EVANTS.ImageUri.Uri = "AlignLeft"
        Me.EC_EVANTS.Name = "EC_EVANTS"
        Me.EC_EVANTS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EC_ASSIGN_STUDENT
        '
        Me.EC_ASSIGN_STUDENT.Caption = "Assign Student"
        Me.EC_ASSIGN_STUDENT.Id = 22
        Me.EC_ASSIGN_STUDENT.ImageUri.Uri = "AlignVerticalRight"
        Me.EC_ASSIGN_STUDENT.Name = "EC_ASSIGN_STUDENT"
        Me.EC_ASSIGN_STUDENT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EC_CLUBS
        '
        Me.EC_CLUBS.Caption = "Clubs"
        Me.EC_CLUBS.Id = 23
        Me.EC_CLUBS.ImageUri.Uri = "AlignRight"
        Me.EC_CLUBS.Name = "EC_CLUBS"
        Me.EC_CLUBS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Assign Student"
        Me.BarButtonItem13.Id = 24
        Me.BarButtonItem13.ImageUri.Uri = "AddItem"
        Me.BarButtonItem13.Name = "BarButtonItem13"
        Me.BarButtonItem13.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EC_ACTIVITY_MANGEMENT
        '
        Me.EC_ACTIVITY_MANGEMENT.Caption = "Activity Mangement"
        Me.EC_ACTIVITY_MANGEMENT.Id = 25
        Me.EC_ACTIVITY_MANGEMENT.ImageUri.Uri = "Paste"
        Me.EC_ACTIVITY_MANGEMENT.Name = "EC_ACTIVITY_MANGEMENT"
        Me.EC_ACTIVITY_MANGEMENT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_SCHOOL_FEES
        '
        Me.SF_SCHOOL_FEES.Caption = "School Fees"
        Me.SF_SCHOOL_FEES.Id = 26
        Me.SF_SCHOOL_FEES.ImageUri.Uri = "Reset"
        Me.SF_SCHOOL_FEES.Name = "SF_SCHOOL_FEES"
        Me.SF_SCHOOL_FEES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_OPENING_FEES
        '
        Me.SF_OPENING_FEES.Caption = "Opening Fees"
        Me.SF_OPENING_FEES.Id = 27
        Me.SF_OPENING_FEES.ImageUri.Uri = "ClearFormatting"
        Me.SF_OPENING_FEES.Name = "SF_OPENING_FEES"
        Me.SF_OPENING_FEES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_ACCOUNTS_ENTRY
        '
        Me.AE_ACCOUNTS_ENTRY.Caption = "Accounts Entry"
        Me.AE_ACCOUNTS_ENTRY.Id = 28
        Me.AE_ACCOUNTS_ENTRY.ImageUri.Uri = "ListMultilevel"
        Me.AE_ACCOUNTS_ENTRY.Name = "AE_ACCOUNTS_ENTRY"
        Me.AE_ACCOUNTS_ENTRY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_ACCOUNTS_ENTRY_DETAILED
        '
        Me.AE_ACCOUNTS_ENTRY_DETAILED.Caption = "Accounts Entry Detailed"
        Me.AE_ACCOUNTS_ENTRY_DETAILED.Id = 29
        Me.AE_ACCOUNTS_ENTRY_DETAILED.ImageUri.Uri = "New"
        Me.AE_ACCOUNTS_ENTRY_DETAILED.Name = "AE_ACCOUNTS_ENTRY_DETAILED"
        Me.AE_ACCOUNTS_ENTRY_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_ACCOUNTS_ENTRY_SUMMARY
        '
        Me.AE_ACCOUNTS_ENTRY_SUMMARY.Caption = "Accounts Entry Summary"
        Me.AE_ACCOUNTS_ENTRY_SUMMARY.Id = 30
        Me.AE_ACCOUNTS_ENTRY_SUMMARY.ImageUri.Uri = "EditDataSource"
        Me.AE_ACCOUNTS_ENTRY_SUMMARY.Name = "AE_ACCOUNTS_ENTRY_SUMMARY"
        Me.AE_ACCOUNTS_ENTRY_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_INCOME_SUMMARY
        '
        Me.AE_INCOME_SUMMARY.Caption = "Income Summary"
        Me.AE_INCOME_SUMMARY.Id = 31
        Me.AE_INCOME_SUMMARY.ImageUri.Uri = "SplitAppointment"
        Me.AE_INCOME_SUMMARY.Name = "AE_INCOME_SUMMARY"
        Me.AE_INCOME_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_INCOME_DETAILED
        '
        Me.AE_INCOME_DETAILED.Caption = "Income Detailed"
        Me.AE_INCOME_DETAILED.Id = 32
        Me.AE_INCOME_DETAILED.ImageUri.Uri = "InLineWithText"
        Me.AE_INCOME_DETAILED.Name = "AE_INCOME_DETAILED"
        Me.AE_INCOME_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_EXPENSE_SUMMARY
        '
        Me.AE_EXPENSE_SUMMARY.Caption = "Expense Summary"
        Me.AE_EXPENSE_SUMMARY.Id = 33
        Me.AE_EXPENSE_SUMMARY.ImageUri.Uri = "Pie"
        Me.AE_EXPENSE_SUMMARY.Name = "AE_EXPENSE_SUMMARY"
        Me.AE_EXPENSE_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_EXPENSE_DETAILED
        '
        Me.AE_EXPENSE_DETAILED.Caption = "Expense Detailed"
        Me.AE_EXPENSE_DETAILED.Id = 34
        Me.AE_EXPENSE_DETAILED.ImageUri.Uri = "MoreLayoutOptions"
        Me.AE_EXPENSE_DETAILED.Name = "AE_EXPENSE_DETAILED"
        Me.AE_EXPENSE_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_G_COLLECTIONS
        '
        Me.AE_G_COLLECTIONS.Caption = "G Collections"
        Me.AE_G_COLLECTIONS.Id = 35
        Me.AE_G_COLLECTIONS.ImageUri.Uri = "Open"
        Me.AE_G_COLLECTIONS.Name = "AE_G_COLLECTIONS"
        Me.AE_G_COLLECTIONS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_DAY_BOOK
        '
        Me.AE_DAY_BOOK.Caption = "Day Book"
        Me.AE_DAY_BOOK.Id = 36
        Me.AE_DAY_BOOK.ImageUri.Uri = "ListBullets"
        Me.AE_DAY_BOOK.Name = "AE_DAY_BOOK"
        Me.AE_DAY_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_USER_DAY_BOOK
        '
        Me.AE_USER_DAY_BOOK.Caption = "User Day Book"
        Me.AE_USER_DAY_BOOK.Id = 37
        Me.AE_USER_DAY_BOOK.ImageUri.Uri = "Reset"
        Me.AE_USER_DAY_BOOK.Name = "AE_USER_DAY_BOOK"
        Me.AE_USER_DAY_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_LEDGER_SUMMARY
        '
        Me.AE_LEDGER_SUMMARY.Caption = "Ledger Summary"
        Me.AE_LEDGER_SUMMARY.Id = 38
        Me.AE_LEDGER_SUMMARY.ImageUri.Uri = "AlignHorizontalBottom"
        Me.AE_LEDGER_SUMMARY.Name = "AE_LEDGER_SUMMARY"
        Me.AE_LEDGER_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_DAY_CASH_CLEAR
        '
        Me.AE_DAY_CASH_CLEAR.Caption = "Day Cash Clear"
        Me.AE_DAY_CASH_CLEAR.Id = 39
        Me.AE_DAY_CASH_CLEAR.ImageUri.Uri = "Previous"
        Me.AE_DAY_CASH_CLEAR.Name = "AE_DAY_CASH_CLEAR"
        Me.AE_DAY_CASH_CLEAR.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "General Accounts"
        Me.BarButtonItem14.Id = 40
        Me.BarButtonItem14.ImageUri.Uri = "Recurrence"
        Me.BarButtonItem14.Name = "BarButtonItem14"
        Me.BarButtonItem14.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_RECEIPT_DETAILED
        '
        Me.SF_RECEIPT_DETAILED.Caption = "Receipt Detailed"
        Me.SF_RECEIPT_DETAILED.Id = 41
        Me.SF_RECEIPT_DETAILED.ImageUri.Uri = "Add"
        Me.SF_RECEIPT_DETAILED.Name = "SF_RECEIPT_DETAILED"
        Me.SF_RECEIPT_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_RECEIPT_SUMMARY
        '
        Me.SF_RECEIPT_SUMMARY.Caption = "Receipt Summary"
        Me.SF_RECEIPT_SUMMARY.Id = 42
        Me.SF_RECEIPT_SUMMARY.ImageUri.Uri = "SnapToCells"
        Me.SF_RECEIPT_SUMMARY.Name = "SF_RECEIPT_SUMMARY"
        Me.SF_RECEIPT_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "Total Fees (col)"
        Me.BarButtonItem15.Id = 43
        Me.BarButtonItem15.ImageUri.Uri = "Customization"
        Me.BarButtonItem15.Name = "BarButtonItem15"
        Me.BarButtonItem15.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "School Fees(col)"
        Me.BarButtonItem17.Id = 44
        Me.BarButtonItem17.ImageUri.Uri = "Last"
        Me.BarButtonItem17.Name = "BarButtonItem17"
        Me.BarButtonItem17.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Other Fees(col)"
        Me.BarButtonItem18.Id = 45
        Me.BarButtonItem18.ImageUri.Uri = "DeleteDataSource"
        Me.BarButtonItem18.Name = "BarButtonItem18"
        Me.BarButtonItem18.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Term Fees (col)"
        Me.BarButtonItem19.Id = 46
        Me.BarButtonItem19.ImageUri.Uri = "AddNewDataSource"
        Me.BarButtonItem19.Name = "BarButtonItem19"
        Me.BarButtonItem19.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FR_TOTAL_FEES
        '
        Me.FR_TOTAL_FEES.Caption = "Total Fees (bal)"
        Me.FR_TOTAL_FEES.Id = 47
        Me.FR_TOTAL_FEES.ImageUri.Uri = "IndentIncrease"
        Me.FR_TOTAL_FEES.Name = "FR_TOTAL_FEES"
        Me.FR_TOTAL_FEES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "School Fees(bal)"
        Me.BarButtonItem20.Id = 48
        Me.BarButtonItem20.ImageUri.Uri = "Preview"
        Me.BarButtonItem20.Name = "BarButtonItem20"
        Me.BarButtonItem20.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Other Fees(bal)"
        Me.BarButtonItem21.Id = 49
        Me.BarButtonItem21.ImageUri.Uri = "AlignVerticalRight"
        Me.BarButtonItem21.Name = "BarButtonItem21"
        Me.BarButtonItem21.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Term Fees (bal)"
        Me.BarButtonItem22.Id = 50
        Me.BarButtonItem22.ImageUri.Uri = "DoubleNext"
        Me.BarButtonItem22.Name = "BarButtonItem22"
        Me.BarButtonItem22.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FR_OVERALL_FEES_SUMMARY
        '
        Me.FR_OVERALL_FEES_SUMMARY.Caption = "Overall Fees Summary"
        Me.FR_OVERALL_FEES_SUMMARY.Id = 51
        Me.FR_OVERALL_FEES_SUMMARY.ImageUri.Uri = "Find"
        Me.FR_OVERALL_FEES_SUMMARY.Name = "FR_OVERALL_FEES_SUMMARY"
        Me.FR_OVERALL_FEES_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FR_CLEAR_SUMMARY
        '
        Me.FR_CLEAR_SUMMARY.Caption = "Clear Summary"
        Me.FR_CLEAR_SUMMARY.Id = 52
        Me.FR_CLEAR_SUMMARY.ImageUri.Uri = "Copy"
        Me.FR_CLEAR_SUMMARY.Name = "FR_CLEAR_SUMMARY"
        Me.FR_CLEAR_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FR_FEESWISE_SUMMARY
        '
        Me.FR_FEESWISE_SUMMARY.Caption = "Feeswise Summary"
        Me.FR_FEESWISE_SUMMARY.Id = 53
        Me.FR_FEESWISE_SUMMARY.ImageUri.Uri = "Home"
        Me.FR_FEESWISE_SUMMARY.Name = "FR_FEESWISE_SUMMARY"
        Me.FR_FEESWISE_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FR_YEARWISE_SUMMARY
        '
        Me.FR_YEARWISE_SUMMARY.Caption = "Yearwise Summary"
        Me.FR_YEARWISE_SUMMARY.Id = 54
        Me.FR_YEARWISE_SUMMARY.ImageUri.Uri = "SendBehindText"
        Me.FR_YEARWISE_SUMMARY.Name = "FR_YEARWISE_SUMMARY"
        Me.FR_YEARWISE_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_EXAMS
        '
        Me.EM_EXAMS.Caption = "Exams"
        Me.EM_EXAMS.Id = 55
        Me.EM_EXAMS.ImageUri.Uri = "SaveAs"
        Me.EM_EXAMS.Name = "EM_EXAMS"
        Me.EM_EXAMS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_SUBJECT
        '
        Me.EM_SUBJECT.Caption = "Subject"
        Me.EM_SUBJECT.Id = 56
        Me.EM_SUBJECT.ImageUri.Uri = "ExportToIMG"
        Me.EM_SUBJECT.Name = "EM_SUBJECT"
        Me.EM_SUBJECT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_MARKS
        '
        Me.EM_MARKS.Caption = "Marks"
        Me.EM_MARKS.Id = 57
        Me.EM_MARKS.ImageUri.Uri = "BringToFrontOfText"
        Me.EM_MARKS.Name = "EM_MARKS"
        Me.EM_MARKS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_CLASS_SUBJECT
        '
        Me.EM_CLASS_SUBJECT.Caption = "Class Subject"
        Me.EM_CLASS_SUBJECT.Id = 58
        Me.EM_CLASS_SUBJECT.ImageUri.Uri = "Redo"
        Me.EM_CLASS_SUBJECT.Name = "EM_CLASS_SUBJECT"
        Me.EM_CLASS_SUBJECT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_MARK_LIST
        '
        Me.EM_MARK_LIST.Caption = "Mark List"
        Me.EM_MARK_LIST.Id = 59
        Me.EM_MARK_LIST.ImageUri.Uri = "Today"
        Me.EM_MARK_LIST.Name = "EM_MARK_LIST"
        Me.EM_MARK_LIST.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_GRADE_LIST
        '
        Me.EM_GRADE_LIST.Caption = "Grade List"
        Me.EM_GRADE_LIST.Id = 60
        Me.EM_GRADE_LIST.ImageUri.Uri = "Prev"
        Me.EM_GRADE_LIST.Name = "EM_GRADE_LIST"
        Me.EM_GRADE_LIST.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_MARKLIST_GRADE
        '
        Me.EM_MARKLIST_GRADE.Caption = "Marklist Grade"
        Me.EM_MARKLIST_GRADE.Id = 61
        Me.EM_MARKLIST_GRADE.ImageUri.Uri = "FontSizeDecrease"
        Me.EM_MARKLIST_GRADE.Name = "EM_MARKLIST_GRADE"
        Me.EM_MARKLIST_GRADE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_STUDENTS_MARK
        '
        Me.EM_STUDENTS_MARK.Caption = "Student Mark"
        Me.EM_STUDENTS_MARK.Id = 62
        Me.EM_STUDENTS_MARK.ImageUri.Uri = "AlignJustify"
        Me.EM_STUDENTS_MARK.Name = "EM_STUDENTS_MARK"
        Me.EM_STUDENTS_MARK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "TableClassify"
        Me.BarButtonItem23.Id = 63
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Id = 64
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'TT_BY_CLASSTABLE
        '
        Me.TT_BY_CLASSTABLE.Caption = "By Classtable"
        Me.TT_BY_CLASSTABLE.Id = 65
        Me.TT_BY_CLASSTABLE.Name = "TT_BY_CLASSTABLE"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "By Staff Table"
        Me.BarButtonItem25.Id = 66
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'TT_TABLE_CLASSIFY
        '
        Me.TT_TABLE_CLASSIFY.Caption = "Tableclassify"
        Me.TT_TABLE_CLASSIFY.Id = 67
        Me.TT_TABLE_CLASSIFY.ImageUri.Uri = "Last"
        Me.TT_TABLE_CLASSIFY.Name = "TT_TABLE_CLASSIFY"
        Me.TT_TABLE_CLASSIFY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TT_BY_CLASS_TABLE
        '
        Me.TT_BY_CLASS_TABLE.Caption = "By Class Table"
        Me.TT_BY_CLASS_TABLE.Id = 68
        Me.TT_BY_CLASS_TABLE.ImageUri.Uri = "AlignHorizontalTop"
        Me.TT_BY_CLASS_TABLE.Name = "TT_BY_CLASS_TABLE"
        Me.TT_BY_CLASS_TABLE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "By Staff Table"
        Me.BarButtonItem26.Id = 69
        Me.BarButtonItem26.ImageUri.Uri = "Filter"
        Me.BarButtonItem26.Name = "BarButtonItem26"
        Me.BarButtonItem26.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_BUS
        '
        Me.TP_BUS.Caption = "Bus"
        Me.TP_BUS.Id = 70
        Me.TP_BUS.ImageUri.Uri = "Open"
        Me.TP_BUS.Name = "TP_BUS"
        Me.TP_BUS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_BUS_STOPS
        '
        Me.TP_BUS_STOPS.Caption = "Bus Stops"
        Me.TP_BUS_STOPS.Id = 71
        Me.TP_BUS_STOPS.ImageUri.Uri = "AlignJustify"
        Me.TP_BUS_STOPS.Name = "TP_BUS_STOPS"
        Me.TP_BUS_STOPS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_BUS_ROUTE
        '
        Me.TP_BUS_ROUTE.Caption = "Bus Route"
        Me.TP_BUS_ROUTE.Id = 72
        Me.TP_BUS_ROUTE.ImageUri.Uri = "AddItem"
        Me.TP_BUS_ROUTE.Name = "TP_BUS_ROUTE"
        Me.TP_BUS_ROUTE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_ASSIGN_BUS_STUDENTS
        '
        Me.TP_ASSIGN_BUS_STUDENTS.Caption = "Assign Bus Students"
        Me.TP_ASSIGN_BUS_STUDENTS.Id = 73
        Me.TP_ASSIGN_BUS_STUDENTS.ImageUri.Uri = "DoublePrev"
        Me.TP_ASSIGN_BUS_STUDENTS.Name = "TP_ASSIGN_BUS_STUDENTS"
        Me.TP_ASSIGN_BUS_STUDENTS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_BUS_INFO
        '
        Me.TP_BUS_INFO.Caption = "Bus Info"
        Me.TP_BUS_INFO.Id = 74
        Me.TP_BUS_INFO.ImageUri.Uri = "New"
        Me.TP_BUS_INFO.Name = "TP_BUS_INFO"
        Me.TP_BUS_INFO.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_BUS_STUDENT_INFO
        '
        Me.TP_BUS_STUDENT_INFO.Caption = "Bus Student Info"
        Me.TP_BUS_STUDENT_INFO.Id = 75
        Me.TP_BUS_STUDENT_INFO.ImageUri.Uri = "Clear"
        Me.TP_BUS_STUDENT_INFO.Name = "TP_BUS_STUDENT_INFO"
        Me.TP_BUS_STUDENT_INFO.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_LEDGER_SUMMARY
        '
        Me.AC_LEDGER_SUMMARY.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.AC_LEDGER_SUMMARY.Caption = "Ledger Summary"
        Me.AC_LEDGER_SUMMARY.Id = 76
        Me.AC_LEDGER_SUMMARY.ImageUri.Uri = "Add"
        Me.AC_LEDGER_SUMMARY.Name = "AC_LEDGER_SUMMARY"
        Me.AC_LEDGER_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_LEDGER_DETAILED
        '
        Me.AC_LEDGER_DETAILED.Caption = "Ledger Detailed"
        Me.AC_LEDGER_DETAILED.Id = 77
        Me.AC_LEDGER_DETAILED.ImageUri.Uri = "AddItem"
        Me.AC_LEDGER_DETAILED.Name = "AC_LEDGER_DETAILED"
        Me.AC_LEDGER_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "Group Ledger"
        Me.BarButtonItem27.Id = 78
        Me.BarButtonItem27.ImageUri.Uri = "AddNewDataSource"
        Me.BarButtonItem27.Name = "BarButtonItem27"
        Me.BarButtonItem27.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_OUTSTANDING_LEDGER
        '
        Me.AC_OUTSTANDING_LEDGER.Caption = "Out Standing Ledger"
        Me.AC_OUTSTANDING_LEDGER.Id = 79
        Me.AC_OUTSTANDING_LEDGER.ImageUri.Uri = "AlignCenter"
        Me.AC_OUTSTANDING_LEDGER.Name = "AC_OUTSTANDING_LEDGER"
        Me.AC_OUTSTANDING_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_CREDITORS_AGE_BALANCE
        '
        Me.AC_CREDITORS_AGE_BALANCE.Caption = "Creditors Age Balance"
        Me.AC_CREDITORS_AGE_BALANCE.Id = 80
        Me.AC_CREDITORS_AGE_BALANCE.ImageUri.Uri = "AlignHorizontalBottom"
        Me.AC_CREDITORS_AGE_BALANCE.Name = "AC_CREDITORS_AGE_BALANCE"
        Me.AC_CREDITORS_AGE_BALANCE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_DEBITORS_AGE_BALANCE
        '
        Me.AC_DEBITORS_AGE_BALANCE.Caption = "Debitors Age Balance"
        Me.AC_DEBITORS_AGE_BALANCE.Id = 81
        Me.AC_DEBITORS_AGE_BALANCE.ImageUri.Uri = "AlignHorizontalCenter"
        Me.AC_DEBITORS_AGE_BALANCE.Name = "AC_DEBITORS_AGE_BALANCE"
        Me.AC_DEBITORS_AGE_BALANCE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "Daybook Summary"
        Me.BarButtonItem28.Id = 82
        Me.BarButtonItem28.ImageUri.Uri = "AlignHorizontalTop"
        Me.BarButtonItem28.Name = "BarButtonItem28"
        Me.BarButtonItem28.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Caption = "Daybook Detailed"
        Me.BarButtonItem29.Id = 83
        Me.BarButtonItem29.ImageUri.Uri = "AlignJustify"
        Me.BarButtonItem29.Name = "BarButtonItem29"
        Me.BarButtonItem29.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_CASH_BOOK
        '
        Me.AC_CASH_BOOK.Caption = "Cashbook"
        Me.AC_CASH_BOOK.Id = 84
        Me.AC_CASH_BOOK.ImageUri.Uri = "AlignVerticalCenter"
        Me.AC_CASH_BOOK.Name = "AC_CASH_BOOK"
        Me.AC_CASH_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "Bank Book"
        Me.BarButtonItem30.Id = 85
        Me.BarButtonItem30.ImageUri.Uri = "Apply"
        Me.BarButtonItem30.Name = "BarButtonItem30"
        Me.BarButtonItem30.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_CREDITORS_SUMMARY
        '
        Me.AC_CREDITORS_SUMMARY.Caption = "Creditors Summary"
        Me.AC_CREDITORS_SUMMARY.Id = 86
        Me.AC_CREDITORS_SUMMARY.ImageUri.Uri = "Backward"
        Me.AC_CREDITORS_SUMMARY.Name = "AC_CREDITORS_SUMMARY"
        Me.AC_CREDITORS_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_DEBITORS_SUMMARY
        '
        Me.AC_DEBITORS_SUMMARY.Caption = "Debitors Summary"
        Me.AC_DEBITORS_SUMMARY.Id = 87
        Me.AC_DEBITORS_SUMMARY.ImageUri.Uri = "BehindText"
        Me.AC_DEBITORS_SUMMARY.Name = "AC_DEBITORS_SUMMARY"
        Me.AC_DEBITORS_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_INCOME_EXPENSES_SUMMARY
        '
        Me.AC_INCOME_EXPENSES_SUMMARY.Caption = "Income Expenses Summary"
        Me.AC_INCOME_EXPENSES_SUMMARY.Id = 88
        Me.AC_INCOME_EXPENSES_SUMMARY.ImageUri.Uri = "Bold"
        Me.AC_INCOME_EXPENSES_SUMMARY.Name = "AC_INCOME_EXPENSES_SUMMARY"
        Me.AC_INCOME_EXPENSES_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_FINANCE_TRANSACTION
        '
        Me.AC_FINANCE_TRANSACTION.Caption = "Finance Transaction"
        Me.AC_FINANCE_TRANSACTION.Id = 89
        Me.AC_FINANCE_TRANSACTION.ImageUri.Uri = "Cancel"
        Me.AC_FINANCE_TRANSACTION.Name = "AC_FINANCE_TRANSACTION"
        Me.AC_FINANCE_TRANSACTION.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PRODUCT_SALESSTOCKVALUE
        '
        Me.PR_PRODUCT_SALESSTOCKVALUE.Caption = "Product SalesStockvalue"
        Me.PR_PRODUCT_SALESSTOCKVALUE.Id = 90
        Me.PR_PRODUCT_SALESSTOCKVALUE.ImageUri.Uri = "BringToFrontOfText"
        Me.PR_PRODUCT_SALESSTOCKVALUE.Name = "PR_PRODUCT_SALESSTOCKVALUE"
        Me.PR_PRODUCT_SALESSTOCKVALUE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_BATCH_SALES_STOCK_VALUE
        '
        Me.PR_BATCH_SALES_STOCK_VALUE.Caption = "Batch Salesstock Value"
        Me.PR_BATCH_SALES_STOCK_VALUE.Id = 91
        Me.PR_BATCH_SALES_STOCK_VALUE.ImageUri.Uri = "Columns"
        Me.PR_BATCH_SALES_STOCK_VALUE.Name = "PR_BATCH_SALES_STOCK_VALUE"
        Me.PR_BATCH_SALES_STOCK_VALUE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PRODUCT_
        '
        Me.PR_PRODUCT_.Id = 92
        Me.PR_PRODUCT_.Name = "PR_PRODUCT_"
        '
        'PR_PRODUCT_PURCHASEVALUE
        '
        Me.PR_PRODUCT_PURCHASEVALUE.Caption = "Product Purchase Value"
        Me.PR_PRODUCT_PURCHASEVALUE.Id = 93
        Me.PR_PRODUCT_PURCHASEVALUE.ImageUri.Uri = "Customization"
        Me.PR_PRODUCT_PURCHASEVALUE.Name = "PR_PRODUCT_PURCHASEVALUE"
        Me.PR_PRODUCT_PURCHASEVALUE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_BATCH_PURCHASEVALUE
        '
        Me.PR_BATCH_PURCHASEVALUE.Caption = "Batch PurchaseValue"
        Me.PR_BATCH_PURCHASEVALUE.Id = 94
        Me.PR_BATCH_PURCHASEVALUE.ImageUri.Uri = "BringForward"
        Me.PR_BATCH_PURCHASEVALUE.Name = "PR_BATCH_PURCHASEVALUE"
        Me.PR_BATCH_PURCHASEVALUE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PRODUCT_LEDGER
        '
        Me.PR_PRODUCT_LEDGER.Caption = "Product Ledger"
        Me.PR_PRODUCT_LEDGER.Id = 95
        Me.PR_PRODUCT_LEDGER.ImageUri.Uri = "Currency"
        Me.PR_PRODUCT_LEDGER.Name = "PR_PRODUCT_LEDGER"
        Me.PR_PRODUCT_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PRODUCT_GROUPSUMMARY
        '
        Me.PR_PRODUCT_GROUPSUMMARY.Caption = "Product Groupsummary"
        Me.PR_PRODUCT_GROUPSUMMARY.Id = 96
        Me.PR_PRODUCT_GROUPSUMMARY.ImageUri.Uri = "DayView"
        Me.PR_PRODUCT_GROUPSUMMARY.Name = "PR_PRODUCT_GROUPSUMMARY"
        Me.PR_PRODUCT_GROUPSUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PRODUCT_AGEING
        '
        Me.PR_PRODUCT_AGEING.Caption = "Product Ageing"
        Me.PR_PRODUCT_AGEING.Id = 97
        Me.PR_PRODUCT_AGEING.ImageUri.Uri = "Cut"
        Me.PR_PRODUCT_AGEING.Name = "PR_PRODUCT_AGEING"
        Me.PR_PRODUCT_AGEING.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PRODUCT_STOCK_SUMARY
        '
        Me.PR_PRODUCT_STOCK_SUMARY.Caption = "Product StockSummary"
        Me.PR_PRODUCT_STOCK_SUMARY.Id = 98
        Me.PR_PRODUCT_STOCK_SUMARY.ImageUri.Uri = "DeleteDataSource"
        Me.PR_PRODUCT_STOCK_SUMARY.Name = "PR_PRODUCT_STOCK_SUMARY"
        Me.PR_PRODUCT_STOCK_SUMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_BATCH_STOCK_SUMMARY
        '
        Me.PR_BATCH_STOCK_SUMMARY.Caption = "Batch Stock Summary"
        Me.PR_BATCH_STOCK_SUMMARY.Id = 99
        Me.PR_BATCH_STOCK_SUMMARY.ImageUri.Uri = "DoubleFirst"
        Me.PR_BATCH_STOCK_SUMMARY.Name = "PR_BATCH_STOCK_SUMMARY"
        Me.PR_BATCH_STOCK_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PRODUCT_ANALYSIS
        '
        Me.PR_PRODUCT_ANALYSIS.Caption = "Product Analysis"
        Me.PR_PRODUCT_ANALYSIS.Id = 100
        Me.PR_PRODUCT_ANALYSIS.ImageUri.Uri = "DoubleLast"
        Me.PR_PRODUCT_ANALYSIS.Name = "PR_PRODUCT_ANALYSIS"
        Me.PR_PRODUCT_ANALYSIS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PRODUCT_INFORMATION
        '
        Me.PR_PRODUCT_INFORMATION.Caption = "Product Information"
        Me.PR_PRODUCT_INFORMATION.Id = 101
        Me.PR_PRODUCT_INFORMATION.ImageUri.Uri = "Filter"
        Me.PR_PRODUCT_INFORMATION.Name = "PR_PRODUCT_INFORMATION"
        Me.PR_PRODUCT_INFORMATION.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PRICELIST_INFORMATION
        '
        Me.PR_PRICELIST_INFORMATION.Caption = " Pricelist Information"
        Me.PR_PRICELIST_INFORMATION.Id = 102
        Me.PR_PRICELIST_INFORMATION.ImageUri.Uri = "Last"
        Me.PR_PRICELIST_INFORMATION.Name = "PR_PRICELIST_INFORMATION"
        Me.PR_PRICELIST_INFORMATION.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PHYSICAL_STOCK
        '
        Me.PR_PHYSICAL_STOCK.Caption = "Physical Stock"
        Me.PR_PHYSICAL_STOCK.Id = 103
        Me.PR_PHYSICAL_STOCK.ImageUri.Uri = "ExportToXPS"
        Me.PR_PHYSICAL_STOCK.Name = "PR_PHYSICAL_STOCK"
        Me.PR_PHYSICAL_STOCK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_OPENING_STOCK_SUMMARY
        '
        Me.PR_OPENING_STOCK_SUMMARY.Caption = "Opening Stock Summary"
        Me.PR_OPENING_STOCK_SUMMARY.Id = 104
        Me.PR_OPENING_STOCK_SUMMARY.ImageUri.Uri = "Preview"
        Me.PR_OPENING_STOCK_SUMMARY.Name = "PR_OPENING_STOCK_SUMMARY"
        Me.PR_OPENING_STOCK_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Caption = "Opening Stock Detailed"
        Me.BarButtonItem32.Id = 105
        Me.BarButtonItem32.ImageUri.Uri = "ListBullets"
        Me.BarButtonItem32.Name = "BarButtonItem32"
        Me.BarButtonItem32.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem33
        '
        Me.BarButtonItem33.Caption = "Productiion Stock"
        Me.BarButtonItem33.Id = 106
        Me.BarButtonItem33.ImageUri.Uri = "Italic"
        Me.BarButtonItem33.Name = "BarButtonItem33"
        Me.BarButtonItem33.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PACK_LEDGER
        '
        Me.PR_PACK_LEDGER.Caption = "Pack Ledger"
        Me.PR_PACK_LEDGER.Id = 107
        Me.PR_PACK_LEDGER.Name = "PR_PACK_LEDGER"
        '
        'PU_BILL_SUMMARY
        '
        Me.PU_BILL_SUMMARY.Caption = "Bill Summary"
        Me.PU_BILL_SUMMARY.Id = 108
        Me.PU_BILL_SUMMARY.ImageUri.Uri = "ListMultilevel"
        Me.PU_BILL_SUMMARY.Name = "PU_BILL_SUMMARY"
        Me.PU_BILL_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_SUPPLER_SUMMARY
        '
        Me.PU_SUPPLER_SUMMARY.Caption = "Supplier Summary"
        Me.PU_SUPPLER_SUMMARY.Id = 109
        Me.PU_SUPPLER_SUMMARY.ImageUri.Uri = "MonthView"
        Me.PU_SUPPLER_SUMMARY.Name = "PU_SUPPLER_SUMMARY"
        Me.PU_SUPPLER_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_USER_SUMMARY
        '
        Me.PU_USER_SUMMARY.Caption = "User Summary"
        Me.PU_USER_SUMMARY.Id = 110
        Me.PU_USER_SUMMARY.ImageUri.Uri = "SendBackward"
        Me.PU_USER_SUMMARY.Name = "PU_USER_SUMMARY"
        Me.PU_USER_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_RETURN_SUMMARY
        '
        Me.PU_RETURN_SUMMARY.Caption = "Return Summary"
        Me.PU_RETURN_SUMMARY.Id = 111
        Me.PU_RETURN_SUMMARY.ImageUri.Uri = "MoreLayoutOptions"
        Me.PU_RETURN_SUMMARY.Name = "PU_RETURN_SUMMARY"
        Me.PU_RETURN_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_ORDER_SUMMARY
        '
        Me.PU_ORDER_SUMMARY.Caption = "Order Summary"
        Me.PU_ORDER_SUMMARY.Id = 112
        Me.PU_ORDER_SUMMARY.ImageUri.Uri = "Forward"
        Me.PU_ORDER_SUMMARY.Name = "PU_ORDER_SUMMARY"
        Me.PU_ORDER_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_BILL_DETAILED
        '
        Me.PU_BILL_DETAILED.Caption = "Bill Detailed"
        Me.PU_BILL_DETAILED.Id = 113
        Me.PU_BILL_DETAILED.ImageUri.Uri = "Preview"
        Me.PU_BILL_DETAILED.Name = "PU_BILL_DETAILED"
        Me.PU_BILL_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_PRIDUCT_DETAILED
        '
        Me.PU_PRIDUCT_DETAILED.Caption = "Product Detailed"
        Me.PU_PRIDUCT_DETAILED.Id = 114
        Me.PU_PRIDUCT_DETAILED.ImageUri.Uri = "NavigationBar"
        Me.PU_PRIDUCT_DETAILED.Name = "PU_PRIDUCT_DETAILED"
        Me.PU_PRIDUCT_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_RETURN_DETAILED
        '
        Me.PU_RETURN_DETAILED.Caption = "Return Detailed"
        Me.PU_RETURN_DETAILED.Id = 115
        Me.PU_RETURN_DETAILED.ImageUri.Uri = "IndentDecrease"
        Me.PU_RETURN_DETAILED.Name = "PU_RETURN_DETAILED"
        Me.PU_RETURN_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_ORDER_DETAILED
        '
        Me.PU_ORDER_DETAILED.Caption = "Order Detailed"
        Me.PU_ORDER_DETAILED.Id = 116
        Me.PU_ORDER_DETAILED.ImageUri.Uri = "Pie"
        Me.PU_ORDER_DETAILED.Name = "PU_ORDER_DETAILED"
        Me.PU_ORDER_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_PRODUCT_CHART
        '
        Me.PU_PRODUCT_CHART.Caption = "Product Chart"
        Me.PU_PRODUCT_CHART.Id = 117
        Me.PU_PRODUCT_CHART.ImageUri.Uri = "Prev"
        Me.PU_PRODUCT_CHART.Name = "PU_PRODUCT_CHART"
        Me.PU_PRODUCT_CHART.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_GROUP_SUMMARY
        '
        Me.PU_GROUP_SUMMARY.Caption = "Group Summaary"
        Me.PU_GROUP_SUMMARY.Id = 118
        Me.PU_GROUP_SUMMARY.ImageUri.Uri = "Cut"
        Me.PU_GROUP_SUMMARY.Name = "PU_GROUP_SUMMARY"
        Me.PU_GROUP_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_DAY_ANALYSIS
        '
        Me.PU_DAY_ANALYSIS.Caption = "Day Analysis"
        Me.PU_DAY_ANALYSIS.Id = 119
        Me.PU_DAY_ANALYSIS.ImageUri.Uri = "Previous"
        Me.PU_DAY_ANALYSIS.Name = "PU_DAY_ANALYSIS"
        Me.PU_DAY_ANALYSIS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PU_MONTH_ANALYSIS
        '
        Me.PU_MONTH_ANALYSIS.Caption = "Month Analysis"
        Me.PU_MONTH_ANALYSIS.Id = 120
        Me.PU_MONTH_ANALYSIS.ImageUri.Uri = "New"
        Me.PU_MONTH_ANALYSIS.Name = "PU_MONTH_ANALYSIS"
        Me.PU_MONTH_ANALYSIS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_BILL_SUMMARY
        '
        Me.SA_BILL_SUMMARY.Caption = "Bill Summary"
        Me.SA_BILL_SUMMARY.Id = 121
        Me.SA_BILL_SUMMARY.ImageUri.Uri = "Recurrence"
        Me.SA_BILL_SUMMARY.Name = "SA_BILL_SUMMARY"
        Me.SA_BILL_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_CUSTOMER_SUMMARY
        '
        Me.SA_CUSTOMER_SUMMARY.Caption = "Customer Summary"
        Me.SA_CUSTOMER_SUMMARY.Id = 122
        Me.SA_CUSTOMER_SUMMARY.ImageUri.Uri = "Edit"
        Me.SA_CUSTOMER_SUMMARY.Name = "SA_CUSTOMER_SUMMARY"
        Me.SA_CUSTOMER_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_POINTS_SUMMARY
        '
        Me.SA_POINTS_SUMMARY.Caption = "Points Summary"
        Me.SA_POINTS_SUMMARY.Id = 123
        Me.SA_POINTS_SUMMARY.ImageUri.Uri = "Reset"
        Me.SA_POINTS_SUMMARY.Name = "SA_POINTS_SUMMARY"
        Me.SA_POINTS_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem34
        '
        Me.BarButtonItem34.Caption = "Salesman Summary"
        Me.BarButtonItem34.Id = 124
        Me.BarButtonItem34.ImageUri.Uri = "Preview"
        Me.BarButtonItem34.Name = "BarButtonItem34"
        Me.BarButtonItem34.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_USER_SUMMARY
        '
        Me.SA_USER_SUMMARY.Caption = "User Summary"
        Me.SA_USER_SUMMARY.Id = 125
        Me.SA_USER_SUMMARY.ImageUri.Uri = "Clear"
        Me.SA_USER_SUMMARY.Name = "SA_USER_SUMMARY"
        Me.SA_USER_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_RETURN_SUMMARY
        '
        Me.SA_RETURN_SUMMARY.Caption = "Return Summary"
        Me.SA_RETURN_SUMMARY.Id = 126
        Me.SA_RETURN_SUMMARY.ImageUri.Uri = "Chart"
        Me.SA_RETURN_SUMMARY.Name = "SA_RETURN_SUMMARY"
        Me.SA_RETURN_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_ORDER_SUMMARY
        '
        Me.SA_ORDER_SUMMARY.Caption = "Order Summary"
        Me.SA_ORDER_SUMMARY.Id = 127
        Me.SA_ORDER_SUMMARY.ImageUri.Uri = "DoubleFirst"
        Me.SA_ORDER_SUMMARY.Name = "SA_ORDER_SUMMARY"
        Me.SA_ORDER_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_AREA_BILL_SUMMARY
        '
        Me.SA_AREA_BILL_SUMMARY.Caption = "Area Bill Summary"
        Me.SA_AREA_BILL_SUMMARY.Id = 128
        Me.SA_AREA_BILL_SUMMARY.ImageUri.Uri = "IndentDecrease"
        Me.SA_AREA_BILL_SUMMARY.Name = "SA_AREA_BILL_SUMMARY"
        Me.SA_AREA_BILL_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_BILL_DETAILED
        '
        Me.SA_BILL_DETAILED.Caption = "Bill Detailed"
        Me.SA_BILL_DETAILED.Id = 129
        Me.SA_BILL_DETAILED.ImageUri.Uri = "Paste"
        Me.SA_BILL_DETAILED.Name = "SA_BILL_DETAILED"
        Me.SA_BILL_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_PRODUCT_DETAILED
        '
        Me.SA_PRODUCT_DETAILED.Caption = "Product Deailed"
        Me.SA_PRODUCT_DETAILED.Id = 130
        Me.SA_PRODUCT_DETAILED.ImageUri.Uri = "DeleteDataSource"
        Me.SA_PRODUCT_DETAILED.Name = "SA_PRODUCT_DETAILED"
        Me.SA_PRODUCT_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_RETURN_DETAILED
        '
        Me.SA_RETURN_DETAILED.Caption = "Return Detailed"
        Me.SA_RETURN_DETAILED.Id = 131
        Me.SA_RETURN_DETAILED.ImageUri.Uri = "InLineWithText"
        Me.SA_RETURN_DETAILED.Name = "SA_RETURN_DETAILED"
        Me.SA_RETURN_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_ORDER_DETAILED
        '
        Me.SA_ORDER_DETAILED.Caption = "Order Detailed"
        Me.SA_ORDER_DETAILED.Id = 132
        Me.SA_ORDER_DETAILED.ImageUri.Uri = "Underline"
        Me.SA_ORDER_DETAILED.Name = "SA_ORDER_DETAILED"
        Me.SA_ORDER_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_LOAD_CHART
        '
        Me.SA_LOAD_CHART.Caption = "Load Chart"
        Me.SA_LOAD_CHART.Id = 133
        Me.SA_LOAD_CHART.ImageUri.Uri = "ZoomOut"
        Me.SA_LOAD_CHART.Name = "SA_LOAD_CHART"
        Me.SA_LOAD_CHART.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_ROUTE_SUMMARY
        '
        Me.SA_ROUTE_SUMMARY.Caption = "Route Summary"
        Me.SA_ROUTE_SUMMARY.Id = 134
        Me.SA_ROUTE_SUMMARY.ImageUri.Uri = "Find"
        Me.SA_ROUTE_SUMMARY.Name = "SA_ROUTE_SUMMARY"
        Me.SA_ROUTE_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_DAY_ANALYSIS
        '
        Me.SA_DAY_ANALYSIS.Caption = "Day Analysis"
        Me.SA_DAY_ANALYSIS.Id = 135
        Me.SA_DAY_ANALYSIS.ImageUri.Uri = "Today"
        Me.SA_DAY_ANALYSIS.Name = "SA_DAY_ANALYSIS"
        Me.SA_DAY_ANALYSIS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_MONTH_ANALYSIS
        '
        Me.SA_MONTH_ANALYSIS.Caption = "Month Analysis"
        Me.SA_MONTH_ANALYSIS.Id = 136
        Me.SA_MONTH_ANALYSIS.ImageUri.Uri = "Zoom2"
        Me.SA_MONTH_ANALYSIS.Name = "SA_MONTH_ANALYSIS"
        Me.SA_MONTH_ANALYSIS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SA_PRODUCT_AGEING
        '
        Me.SA_PRODUCT_AGEING.Caption = "Product Ageing"
        Me.SA_PRODUCT_AGEING.Id = 137
        Me.SA_PRODUCT_AGEING.ImageUri.Uri = "Previous"
        Me.SA_PRODUCT_AGEING.Name = "SA_PRODUCT_AGEING"
        Me.SA_PRODUCT_AGEING.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem35
        '
        Me.BarButtonItem35.Caption = "BarButtonItem35"
        Me.BarButtonItem35.Id = 142
        Me.BarButtonItem35.Name = "BarButtonItem35"
        '
        'BarButtonItem36
        '
        Me.BarButtonItem36.Caption = "BarButtonItem36"
        Me.BarButtonItem36.Id = 143
        Me.BarButtonItem36.Name = "BarButtonItem36"
        '
        'PR_PRIDUCTION_STOCK
        '
        Me.PR_PRIDUCTION_STOCK.Caption = "Production Stock"
        Me.PR_PRIDUCTION_STOCK.Id = 146
        Me.PR_PRIDUCTION_STOCK.ImageUri.Uri = "SaveAs"
        Me.PR_PRIDUCTION_STOCK.Name = "PR_PRIDUCTION_STOCK"
        Me.PR_PRIDUCTION_STOCK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem37
        '
        Me.BarButtonItem37.Caption = "BarButtonItem37"
        Me.BarButtonItem37.Id = 149
        Me.BarButtonItem37.Name = "BarButtonItem37"
        '
        'BarButtonItem38
        '
        Me.BarButtonItem38.Caption = "BarButtonItem38"
        Me.BarButtonItem38.Id = 151
        Me.BarButtonItem38.Name = "BarButtonItem38"
        '
        'ACCOUNTS
        '
        Me.ACCOUNTS.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_LEDGER, Me.RPG_AGE_BALANCE, Me.RPG_BOOKS, Me.RPG_BALANCE_SUMMARY, Me.RPG_FINANCE})
        Me.ACCOUNTS.Name = "ACCOUNTS"
        Me.ACCOUNTS.Text = "Accounts"
        '
        'RPG_LEDGER
        '
        Me.RPG_LEDGER.ItemLinks.Add(Me.AC_LEDGER_SUMMARY)
        Me.RPG_LEDGER.ItemLinks.Add(Me.AC_LEDGER_DETAILED)
        Me.RPG_LEDGER.ItemLinks.Add(Me.BarButtonItem27)
        '
    End Sub

End Class
