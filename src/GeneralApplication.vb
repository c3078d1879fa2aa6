''' <summary>
''' هذى الفئة تحتوى على كافة المتغيرات الأساسية التى تعمل فى أى مكان بالبرنامج
''' ومن المهم تسجيل قيمة المتغير بإستخدام الخاصية Shared
'''  لأنها سوف تمكنك من إستخدام المتغير و كأنة قيمة ثابتة فى كل أنحاء البرنامج و على جميع النوافذ المفتوحة
''' أما إذا كنت تريد الحصول على قيمة المتغير فى أى مكان بالبرنامج فأنك تحتاج الى تعريف وحده ثانية للحصول على القيمة التى تريدها
''' </summary>
Module GeneralApplication
    ''' <remarks>
    ''' Constant value of type is Server
    ''' when visit Web is head office of WebSite
    ''' when sync Web to prent properIp value is branch ip address to prent value sync.
    ''' </remarks>
    Public projectType As String = "Server"
    ''' <summary>
    ''' ProjectKind is control SynType of Project
    ''' General: the client or if the kind of project install in about 3000+ student
    ''' professional: the project kind install in schools about 500- students mostly international american language school
    ''' </summary>
    Public ProjectKind As String = "General"

    ''' <summary>
    ''' These are plain Integers, so version checks compare them as numbers. For example, 110 is
    ''' greater than 99, but comparing the strings "110" and "99" would put "110" first. appUpdate
    ''' and appReview are declared next to it the same way.
    ''' </summary>
    Public appVersion As Integer = 110
    Public appUpdate As Integer = 3
    Public appReview As Integer = 5
    ''' <summary>
    ''' in int class about was created when created sub class of UpdateDataBase with cloudSystem that's mean 
    ''' was need uploadDatabase() method by the system.
    ''' </summary>
    Public cloudSystem As Boolean = False
    ''' <summary>
    ''' Module fields created with New are built once, the first time the module is used. Every form
    ''' then shares that single instance, so assigning a new object here replaces it for all callers
    ''' at once.
    ''' </summary>
    Public updateDB As New UpdateDataBase()
    ''' <summary>
    ''' This follows the same rule as updateDB: one shared HandelException instance for the whole
    ''' process.
    ''' </summary>
    Public exception As New HandelException()
    ''' <summary>
    ''' This is a single AccountEntryClass instance shared by every form; changes made through it
    ''' are seen everywhere.
    ''' </summary>
    Public autoValue As New AccountEntryClass
    ''' <summary>
    ''' A Boolean starts as False, so each of these flags stays off until some code assigns it.
    ''' Nothing in this module sets them.
    ''' </summary>
    Public studentResources As Boolean
    Public studentFeeses As Boolean
    Public accountRecord As Boolean
    Public accountEntry As Boolean
    Public employeeResources As Boolean
    Public controlValue As Boolean
    Public webAccount As Boolean
    Public doveEducation As Boolean

    ''' <summary>
    ''' server name is needed to create new data Base
    ''' </summary>
    Public serverName As String = "RentelioServer"
    Public sqlServer As String = "GalneNixServer"
    ''' <summary>
    ''' This starts as Nothing, not an empty string. String.IsNullOrEmpty covers both the unset and
    ''' the empty case before the value is used.
    ''' </summary>
    Public dataBaseNameString As String
    Public password As String = "<sql-password>"

    ''' <summary>
    ''' final connection with class Reporting it parameter connection to create report
    ''' </summary>
    Public connection As New SqlClient.SqlConnection()
    ''' <summary>
    ''' A SqlConnection created with New has no connection string, so ConnectionString must be set
    ''' before Open. Each of these is one object shared across the program. Calling Open on one that
    ''' is already open throws InvalidOperationException, and closing it in one form closes it for
    ''' every other form too.
    ''' </summary>
    Public connectionGalneNix As New SqlClient.SqlConnection()
    ''' <summary>
    ''' This is a separate object from connection and connectionGalneNix, so opening or closing one
    ''' never changes the state of the others.
    ''' </summary>
    Public connectionWeb As New SqlClient.SqlConnection()
    ''' <summary>
    '''   Data Table To Save Name Of Database 
    '''   =========================================
    ''' Job Of Data table  is to save column (DatabaseName) from table (DataBase Name)
    ''' and is used to collect connection string value in drop connection 
    ''' </summary>
    Public dataBaseNameTable As New DataTable
    ''' <summary>
    ''' dataTabel to get all design themes from database 
    ''' </summary>
    Public GlobalThemes As New DataTable
    ''' <summary>
    ''' connection string is used to create a new connection to be used in the 
    ''' application in everywhere.
    ''' </summary>
    Public connectionString As String = ""
    ''' <summary>
    ''' connectionLoginString is the main connection used in program not change
    ''' by any query or any way by user and used only to connection databse
    ''' </summary>
    Public connectionLoginString As String = ""
    ''' <summary>
    ''' update program from Computer user can download file updates from web site and then automatically loaded from install new program
    ''' </summary>
    Public updatePermission As Boolean
    ''' <summary>
    ''' webTest is used to update program.
    ''' </summary>
    Public webTest As Boolean
    ''' <summary>
    ''' is the system was used to make any changes in program and applicationSystem: Server is the important principle!!!
    ''' </summary>
    Public applicationSystem As String
    ''' <summary>
    ''' the name of database
    ''' </summary>
    Public schoolName As String
    ''' <summary>
    ''' backgroundColor can used to give value as any color to change form or tapPage design .
    ''' </summary>
    Public backgroundColor As Color
    ''' <summary>
    ''' the variable used to save information if this school can register students more than 9 or isn't can never register more than 10 students
    ''' </summary>
    Public capasityValue As Integer = 0
    ''' <summary>
    ''' he variable is used to get any number from database tables and them used to save any new registration data record number by follow auto increment and not be repeated.
    ''' </summary>
    Public Number As Integer = 0
    ''' <summary>
    ''' every time open database take a back up of database and save in folder name progress
    ''' </summary>
    Public progressString As String = ""
    ''' <summary>
    ''' employeePresence is save as true Condition when any one save his finger inside fingerPrint that's mean his is presence in school if not his was a hidden employeePresence  
    ''' </summary>
    Public employeePresence As Boolean
    ''' <summary>
    ''' viewHidden employee presence is used in registration program visit insert finger print to view employee merge of only part time employee.
    ''' </summary>
    Public viewHidden As Boolean
    ''' <summary>
    ''' acceptDeleteStudent is used to delete student and is depend on setting masterKey is *** if true else if newActionDeleteForact is used to bring back old data update in database.
    ''' </summary>
    Public acceptDeleteStudent As Boolean
    ''' <summary>
    ''' the variable is used to send any picture data to new academic year when save all information of student in table studentBasic  then bring image and send to new academic year
    ''' if is empty image with no picture -------> the system take the same image of prev academic year and use this image.
    ''' </summary>
    Public image As Image
    ''' <summary>
    ''' the variable used to control news in screen and send many news or used information to newsShow Forms which about programs and how used application and information about new version
    ''' </summary>
    Public newsList As String = "لوضع محتوى بشريط الأخبار يرجى الدخول إلى قائمة إعدادات ثم اختيار الأمر خصائص"
    ''' <summary>
    ''' itemValue is used to select from database and get any information
    ''' </summary>
    Public itemValue As String
    ''' <summary>
    ''' period is data type byte with range value (0 >> 255) is used as a control in degree only 
    ''' </summary>
    Public period As Byte
    ''' <summary>
    ''' Red, Green, Blue is used to get or create picture of student by rgb(Red, Green, Blue) System...
    ''' </summary>
    Public Red As String
    ''' <summary>
    ''' Red, Green and Blue are Strings. Each must be parsed to an Integer from 0 to 255 before
    ''' Color.FromArgb is called. A value such as "300" makes FromArgb throw ArgumentException, and
    ''' text that is not a number makes Integer.Parse throw.
    ''' </summary>
    Public Green As String
    Public Blue As String

    ''' <summary>
    ''' ---and used to save all register & put all column on primary key id 
    ''' --in servers gat false if primarykey id <1000 --- and true if id >= 1000
    ''' </summary>
    Public ApplicationStatus As String
    ''' <summary>
    ''' variables use to identification user in database and all process or transaction made by him is determined by the system as it under the name of using
    ''' </summary>
    Public UserName As String
    ''' <summary>
    '''  variables of data base Sql Server
    ''' </summary>
    Public PassWordValue As String
    ''' <summary>
    ''' sValue, cValue, dValue and csValue are Nothing until they are assigned.
    ''' </summary>
    Public sValue As String
    Public cValue As String
    Public dValue As String
    Public csValue As String
    ''' <summary>
    ''' as variables of store tree change branch loading when need by the system
    ''' </summary>
    Public storeRootId As String
    ''' <summary>
    ''' The store tree fields are Nothing until they are assigned, and each one is replaced as a
    ''' whole, not merged with the old value.
    ''' </summary>
    Public storeParentId As String
    ''' <summary>
    ''' This is held as a String, so it compares as text: "10" sorts before "9" unless it is parsed
    ''' to a number first.
    ''' </summary>
    Public storeRootLevel As String
    Public storeRootName As String
    ''' <summary>
    ''' checkUpdate is user when update program or need any update in another way by the system/
    ''' </summary>
    Public checkUpdate As Boolean = False
    '===========================================================================
    'Permission Part
    '===========================================================================
    Public AddNewStudent As Boolean
    ''' <summary>
    ''' Every permission flag starts as False, so a user has no right until code sets it. The module
    ''' is shared by the whole process, so only one user's flags exist at a time. Switching user
    ''' must reset every flag, or rights from the previous user stay in effect.
    ''' </summary>
    Public AddNewEmployee As Boolean
    Public AddEmployeeCut As Boolean
    Public AddEmployeeOver As Boolean
    Public AddEmployeeBorrowing As Boolean
    Public AddStudentDegrees As Boolean
    Public AddClassDegrees As Boolean
    Public AddStudentMissedDays As Boolean
    Public AddWantJob As Boolean
    Public AddEmployeePresence As Boolean
    Public AddEmployeePresencePartTime As Boolean
    Public ViewScreenSaver As Boolean
    Public ViewUncompletedRecords As Boolean
    Public ViewHidStudentDegrees As Boolean
    Public ViewInternetDegrees As Boolean
    Public ViewEmail As Boolean
    Public ViewTotalDegrees As Boolean
    Public UpdateStudentPersonalData As Boolean
    Public UpdateStudentFeeses As Boolean
    Public UpdateStudentPayedOrder As Boolean
    Public UpdateStudentStudyData As Boolean
    Public UpdateStudentClasses As Boolean
    Public UpdateStudentIntensity As Boolean
    Public UpdateStudentArchife As Boolean
    Public UpdateStudentMaster As Boolean
    Public UpdateStudentMother As Boolean
    Public UpdateEmployeePersonalData As Boolean
    Public UpdateEmployeeMissedDays As Boolean
    Public UpdateEmployeePresence As Boolean
    Public UpdateEmployeePresencePartTime As Boolean
    Public UpdateEmployeeMissedLate As Boolean
    Public UpdateEmployeePresenceSystem As Boolean
    Public UpdateEmployeeEmployementDate As Boolean
    Public UpdateEmployeePartTime As Boolean
    Public UpdateEmployeeFinancial As Boolean
    Public UpdateEmployeeCut As Boolean
    Public UpdateEmployeeOver As Boolean
    Public UpdateEmployeeBorrowing As Boolean
    Public UpdateEmployeeFinance As Boolean
    Public UpdateControlSubjectName As Boolean
    Public UpdateWantJob As Boolean
    ''' <summary>
    ''' Delete flags are separate from the Update flags for the same data. Granting one grants
    ''' nothing else, and each must be checked on its own.
    ''' </summary>
    Public DeleteStudentData As Boolean
    Public DeleteStudentPayedOrder As Boolean
    Public DeleteEmployeeData As Boolean
    Public DeleteWantJob As Boolean
    Public OptionsStanderdFeeses As Boolean
    Public optionsArchifeWizard As Boolean
    Public OptionsProgramThemes As Boolean
    Public OptionsPassWord As Boolean
    Public OptionsShowHiddenFiles As Boolean
    Public OptionsTools As Boolean
    Public OptionsUploadDegrees As Boolean
    Public OptionsChat As Boolean
    Public optionsDataBaseSource As Boolean
    ''' <summary>
    ''' Report flags control only their own report. Holding an Add or Update flag for the same data
    ''' does not turn these on.
    ''' </summary>
    Public ReportStudentClass As Boolean
    Public ReportStudentClasses As Boolean
    Public ReportStudent12 As Boolean
    Public ReportStudent12Degrees As Boolean
    Public ReportStudentAccount As Boolean
    Public ReportStudentBus As Boolean
    Public ReportStudentBusAccount As Boolean
    Public ReportStudentNationality As Boolean
    Public ReportStudentStatusPlace As Boolean
    Public ReportNewStudent As Boolean
    Public ReportStudentArchife As Boolean
    Public ReportStudentRecorded As Boolean
    Public ReportStudentKnowing As Boolean
    Public ReportStudentConversion As Boolean
    Public ReportStudentGov As Boolean
    Public ReportStudentSitInNumber As Boolean
    Public ReportStudentClassMissedDays As Boolean
    Public ReportStudentMissedDays As Boolean
    Public ReportStudentGovMissedDays As Boolean
    Public ReportStudentRelief As Boolean
    Public ReportStudentPayed As Boolean
    Public ReportStudentBusPayed As Boolean
    Public ReportStudentInTake As Boolean
    Public ReportStudentPersonalData As Boolean
    Public ReportStudentUpdateData As Boolean
    Public ReportStudentBrothers As Boolean
    Public ReportEmployeePersonalData As Boolean
    Public ReportEmployeeWord As Boolean
    Public ReportEmployeeDeductionBus As Boolean
    Public ReportEmployeeDeductionHousing As Boolean
    Public ReportEmployeeDeductionBabyHome As Boolean
    Public ReportEmployeeDeductionOther As Boolean
    Public ReportEmployeeStudyData As Boolean
    Public ReportEmployeeMissedDay As Boolean
    Public ReportEmployeeAllowedDays As Boolean
    Public ReportEmployeeMissedDaysThisDay As Boolean
    Public ReportEmployeeMissedLateThisDay As Boolean
    Public ReportEmployeePresence As Boolean
    Public ReportEmployeeJobData As Boolean
    Public ReportEmployeeArchife As Boolean
    Public ReportEmployeeEmployementDate As Boolean
    Public ReportEmployeePresenceSystem As Boolean
    Public ReportEmployeeCut As Boolean
    Public ReportEmployeeOver As Boolean
    Public ReportEmployeeBorrowing As Boolean
    Public ReportEmployeeSalary As Boolean
    Public ReportEmployeeSalaryPartTime As Boolean
    Public ReportEmployeeGift As Boolean
    Public ReportEmployeeInsurance As Boolean
    Public ReportWantJob As Boolean
    ''' <summary>
    ''' From here, names start with a lower-case letter. Visual Basic ignores case, so a new flag
    ''' that differs from an existing one only by case is a duplicate declaration and will not
    ''' compile.
    ''' </summary>
    Public addEmployeeDeparturePermission As Boolean
    Public addComment As Boolean
    Public addControlSubjectName As Boolean
    Public addExportControlSubjectName As Boolean
    Public addImportEmployeePresence As Boolean
    Public addEmployeeDeparture As Boolean
    Public addItem As Boolean
    Public addAdder As Boolean
    Public addAdding As Boolean
    Public addSaler As Boolean
    Public addSaling As Boolean
    Public addMortalItem As Boolean
    Public ViewStudentLevel As Boolean
    Public updateStudentIdNumber As Boolean
    Public updateStudentStanderdFeeses As Boolean
    Public updateEmployeeIdNumber As Boolean
    Public updateEmployeeDeparture As Boolean
    Public updateEmployeeDepartureMissedDays As Boolean
    Public updateEmployeeDeparturePermission As Boolean
    Public updateEmployeeInsuranceNumber As Boolean
    Public updateEmployeeTestOver As Boolean
    Public updateemployeePorosedIncreasement As Boolean
    Public updateEmployeeBankAccount As Boolean
    Public updateEmployeeLimited As Boolean
    Public updateTransferBetweenStores As Boolean
    Public updateAdder As Boolean
    Public updateSaler As Boolean
    Public updateItems As Boolean
    Public updateAddingBill As Boolean
    Public updateSaling As Boolean
    Public updateContacts As Boolean
    Public deleteSaler As Boolean
    Public deleteAdding As Boolean
    Public deleteSaling As Boolean
    Public deleteMortal As Boolean
    Public optionsEmailConfig As Boolean
    Public reportStudentCard As Boolean
    Public reportSmsStudent As Boolean
    Public reportStudent41 As Boolean
    Public reportStudentCountResult As Boolean
    Public reportEmployeeDepartureMissedDay As Boolean
    Public reportEmployeeNames As Boolean
    Public reportEmployeePresenceDays As Boolean
    Public reportEmployeeDepartureDays As Boolean
    Public reportEmployeeCard As Boolean
    Public reportEmployeeInsuranceS2 As Boolean
    Public reportEmployeeS3 As Boolean
    Public reportEmployeePorosedIncreasement As Boolean
    Public reportEmployeeEmployeementDateWithBasicSalary As Boolean
    Public reportEmployeeTotalSalary As Boolean
    Public addAccountBoxMove As Boolean
    Public addAccountUnder As Boolean
    Public addAccountIncome As Boolean
    Public addAccountAdding As Boolean
    Public addAccountAdder As Boolean
    Public updateAccountBoxMove As Boolean
    Public updateAccountUnder As Boolean
    Public updateAccountIncome As Boolean
    Public updateAccountAdding As Boolean
    Public updateAccountAdder As Boolean
    Public deleteAccountBoxMove As Boolean
    Public deleteAccountUnder As Boolean
    Public deleteAccountIncome As Boolean
    Public deleteAccountAdding As Boolean
    Public deleteAccountAdder As Boolean

    Public reportAccountBoxMove As Boolean
    Public reportAccountUnder As Boolean
    Public reportAccountIncome As Boolean
    Public reportAccountAdding As Boolean
    Public optionAccountTree As Boolean
    Public optionAccountStock As Boolean

    ''' <summary>
    ''' addSTudentMissedDayes is a different field from AddStudentMissedDays. Setting one leaves the
    ''' other False.
    ''' </summary>
    Public addSTudentMissedDayes As Boolean
    Public addEmployeeDegreeApplication As Boolean
    Public addEmployeeDegree As Boolean
    Public importFingerPrintAccess As Boolean

    Public addStudentBooks As Boolean
    Public addStudentRecievedBook As Boolean
    Public viewHiddenHostAccount As Boolean

    Public updateStudentEnglishName As Boolean
    Public updateEmployeeDegreeApplication As Boolean
    Public updateEmployeeDegree As Boolean
    Public updateEmployeeEnglishName As Boolean
    Public updateAccountStudentPayedItem As Boolean
    Public updateStoreStudentBooks As Boolean



    Public deleteAdder As Boolean
    Public reportStudentEnglishName As Boolean
    Public reportStudentReliefDetails As Boolean
    Public reportStudentVirtualCountResult As Boolean
    Public reportEmployeeGovernment As Boolean
    Public reportEmployeeDescription As Boolean
    Public reportEmployeeDegreeAccount As Boolean
    Public reportMoneyInOut As Boolean
    Public reportAccountStudentPayed As Boolean

    Public addStudentBusSet As Boolean
    Public addAccountTree As Boolean
    Public addStudentFeeseBusPayed As Boolean
    Public updateStudentBusSet As Boolean
    Public updateStudentBusSetDetails As Boolean
    Public updateStudentFeesesInternal As Boolean
    Public updateAccountTree As Boolean
    Public updateStudentFeeseBusPayed As Boolean
    Public deleteStudentFeeseBusPayed As Boolean
    Public reportStudentBusSetDetails As Boolean
    Public reportStudentItemTotal As Boolean
    Public reportStudentFeeseBusPayed As Boolean

    Public addNewVisitor As Boolean
    Public updateNewVisitor As Boolean
    Public reportVisitor As Boolean
    Public updateAccountDirecting As Boolean
    Public deleteAccountDirecting As Boolean
    Public reportAccountDirecting As Boolean
    Public reportChat As Boolean
    Public optionActivityLog As Boolean
    Public addStudentSetInNumber As Boolean
    Public addAccountEntry As Boolean

    ''' <summary>
    ''' Each Degree flag has a separate Secret counterpart. Holding one does not imply holding the
    ''' other.
    ''' </summary>
    Public addControl123DegreeSecret As Boolean
    Public addControl456Degree As Boolean
    Public addControl456DegreeSecret As Boolean
    Public addControl123Degree As Boolean
    Public addControlPrepDegree As Boolean
    Public addControPrepDegreeSecret As Boolean
    ''' <summary>
    ''' optionuploadDegrees is a different field from OptionsUploadDegrees, and each must be set on
    ''' its own.
    ''' </summary>
    Public optionuploadDegrees As Boolean
    Public reportStudentIdNumber As Boolean
    Public updateStudentReciever As Boolean
    ''' <summary>
    ''' These view flags are separate from the add flags above, so a user can be allowed to enter
    ''' degrees without being allowed to view them, or the other way round.
    ''' </summary>
    Public viewControl123Degree As Boolean
    Public viewControl123DegreeSecret As Boolean
    Public viewControl456Degree As Boolean
    Public viewControl456DegreeSecret As Boolean
    Public viewControlPrepDegree As Boolean
    Public viewControlPrepDegreeSecret As Boolean
    Public viewStudentPersonalData As Boolean
    Public viewStudentSitInNumber As Boolean
    Public updateStudentWorkerSon As Boolean
    Public updateEmployeeLastEncho As Boolean
    Public optionControlStanderd As Boolean
    Public optionControlStanderdFinal As Boolean

    Public optionStoreName As Boolean
    Public optionStoreTree As Boolean
    Public reportStudentWorkerSon As Boolean
    Public reportEmployeePermission As Boolean
    Public reportTrialBalance As Boolean
    Public reportRoot As Boolean
    Public reportStoreTree As Boolean
    Public updateStoreEntry As Boolean
    Public reportStoreTreeBalance As Boolean

    Public studentSMS As Boolean
    Public addStudentBehavior As Boolean
    Public updateStudentSMS As Boolean
    Public updateSMS As Boolean
    Public updateStudentTestRoom As Boolean
    Public updateStudentRequest As Boolean
    Public optionAccountEntryAuto As Boolean
    Public reportStudentBehavior As Boolean
    Public reportStudenttestRoom As Boolean
    Public ReportStudentVirtualNashatCountResult As Boolean
    Public webStudentAccount As Boolean
    Public teachersClasses As Boolean
    Public webUploadCenter As Boolean
    Public uploadHistory As Boolean
    Public webHomework As Boolean
    Public IntakeTotal As Boolean
    Public addPESchool As Boolean
    Public updateStudentFeeseBlock As Boolean
    Public updateHelpCenter As Boolean
    Public optionUploadStudentMissedDays As Boolean
    Public reportStudentWeb As Boolean
    ''' <summary>
    ''' reportChate and reportChat are two distinct flags, and setting one leaves the other
    ''' unchanged.
    ''' </summary>
    Public reportChate As Boolean
    Public webTeacherAccount As Boolean
    Public webMasterAccount As Boolean
    Public webEmailSender As Boolean


    '=============================================================
    ' special value get from database to avtivate system with mor details value and calculate it with number of student & computer......
    ' help user is used to control help screen 
    ' sScriptNumber is number of computer to delegate itemGovernment xml.File.
    ' scriptSize is sise of program with huemenString.
    ' scriptName is unique name for every copy of program. 
    ' scriptDescription is sub value with scriptName.
    ' scriptLetter is unique six letter for every copy and is used with schoolNumber and scriptNumber and scriptSize.
    '==================================================================
    Public helpUser As String
    ''' <summary>
    ''' These are all Strings, even the ones the comment above describes as numbers or sizes. Any
    ''' arithmetic or numeric comparison must parse them first, and they are Nothing until assigned.
    ''' </summary>
    Public scriptNumber As String
    Public scriptSize As String
    Public scriptName As String
    Public scriptDescription As String
    Public scriptLetter As String
    ''' <summary>
    ''' MasterKey is the secret password value can use it in any program method or functions.
    ''' add more security to data base or can keep important information between programmers only.
    ''' </summary>
    Public MasterKey As String
    ''' <summary>
    ''' basmaSystem used to save connection string information in key registry of computer.
    ''' basmaSystem  ----> school information, userName, dataBase Name, passWord, databaseLocaion.
    ''' is the key name of key file.
    ''' </summary>
    Public basmaSystem As String
End Module
