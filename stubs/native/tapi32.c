/* Stand-in for tapi32's tapiRequestMakeCall, with which 002's dialer asks Windows telephony to
   dial. There is no telephony here: it places no call and answers TAPIERR_NOREQUESTRECIPIENT (-2),
   the code for "no program takes call requests". The result is a 32-bit LONG, declared As Integer. */
int tapiRequestMakeCall(const void *destAddress, const void *appName, const void *calledParty, const void *comment)
{
    (void)destAddress; (void)appName; (void)calledParty; (void)comment;
    return -2;
}
