''' <summary>
''' Mission.Type / MissionType values, as do_mission_detail creates them and the X-Plane tracker
''' compares them. Reposition is the primary commodity transport (type 1).
''' </summary>
Public Enum MissionType
    Reposition = 1
    Smuggling = 2
    Air_Taxi = 3
    Charter = 4
    Recon = 5
    Ferry = 7
End Enum

''' <summary>
''' The flight tracker's flight_phase values, as the X-Plane tracker numbers its Select Case.
''' </summary>
Public Enum Flight_Phases
    PREFLIGHT = 1
    TAXI = 2
    TAKEOFF = 3
    LANDED = 4
    SHUTDOWN = 5
End Enum

''' <summary>
''' CompanyLedgerType (L_Nominal) used for mission income.
''' </summary>
Public Enum FinanceType
    Mission = 8
End Enum

''' <summary>
''' The reputation category of Company_add_rep: 1 cargo, 2 passenger, 3 mission.
''' </summary>
Public Enum Company_Resource_Type
    Pilot = 3
End Enum

''' <summary>
''' CompanyLedgerType (L_Nominal) numbers of the monthly payments, the same numbers the other
''' finance_add_entry calls use for loans (7), salaries (4), bases (11), aircraft (3) and insurance
''' (21).
''' </summary>
Public Enum TransactionType
    b_LoanRepayment = 7
    c_Rent = 11
    d_Salaries = 4
    e_LeasePayment = 3
    o_Insurance_Premium = 21
End Enum

''' <summary>
''' CompanyLedgerType (L_Nominal) for money moved from the personal account, as
''' frmTransferPersonalCash books it.
''' </summary>
Public Enum TransactionTypes
    DepositFromPersonalAccount = 22
End Enum

''' <summary>
''' FleetFuelType: 1 is 100LL (AvGas), anything else is JetA.
''' </summary>
Public Enum FuelTypeEnum
    AvGas = 1
End Enum
