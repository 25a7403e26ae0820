/* Licence stand-in for AirHaulerSecurityDLL.dll (the program's early-access check).
   It always refuses: IsEarlyAccess answers 0, whatever the setting, argument or date.
   The build turns it into libAirHaulerSecurityDLL.so beside AirHauler2.exe, where Mono's
   Declare ... Lib "AirHaulerSecurityDLL.dll" finds it. */
int IsEarlyAccess(void)
{
    return 0;
}
