/*
 * Stand-in for WDog_Univrsl.dll, the Windows driver library of the PC watchdog card, which can't
 * be had here. It is not the real driver: it keeps in memory one card of each type the program
 * can ask for (types 1, 2, 4, 5, 6 and 7; none of type 3) with fixed DIP switches and firmware,
 * and serves the calls the forms make on that state. Sensor readings come from the environment,
 * read at each call: WDOG_TEMP_C (degrees C, e.g. 25.5), WDOG_ANALOG_IN (0-255),
 * WDOG_DIGITAL_IN (0/1) and WDOG_PCI_DIGITAL_IN (0-15). The Ethernet-USB card (type 5), whose DIP
 * switches take the address from NV memory, starts with 192.168.1.60, mask 255.255.255.0 and
 * gateway 192.168.1.1 both active and in NV: the defaults the Ethernet page puts back.
 * Build: gcc -shared -fPIC -o libWDog_Univrsl.so WDog_Univrsl.c -lm
 */
#include <math.h>
#include <stdlib.h>
#include <string.h>

#define WD_OK 0
#define WD_DEVICE_NOT_FOUND 1
#define WD_INVALID_HANDLE 3
#define WD_INVALID_COMMAND 10
#define WD_SERIAL_NO_COMM_PORT 0x200
#define WD_SERIAL_FIRMWARE_ERROR ((int)0xFF000004u)

#define STAND_IN_VERSION 0x00010000 /* 01.00.00 */
#define HANDLE_BASE 100

typedef struct {
    int type, com, dsw, ver;
    int open, tickles, resets, pod, nvPod, holdTime, nvTime, tempOffset;
    int lowTempBits, lowTempActive, lowTemp1, lowTemp2, lowTempHyster;
    unsigned char userCode[8];
    int buzzNow, nvBuzzTime, buzzDisabled, relayPulse;
    int lastDigIn, extCount, nvEdge, auxBits, pciRelays, pciNvInvert, powerModule, pciOut;
    unsigned char ip[3][4], nvIp[3][4];
    int udpPort;
} Card;

static Card cards[] = {
    {.type = 1, .dsw = 0x42, .ver = 0x030A},
    {.type = 2, .dsw = 0x61, .ver = 0x0302},
    {.type = 4, .dsw = 0x13, .ver = 0x0302},
    {.type = 5, .dsw = 0x83, .ver = 0x0305},
    {.type = 6, .com = 1, .dsw = 0x4A, .ver = 0x0205},
    {.type = 7, .com = 3, .dsw = 0x41, .ver = 0x0205},
};
#define CARD_COUNT ((int)(sizeof cards / sizeof cards[0]))

static const int comPorts[] = {1, 2, 3};
#define COM_COUNT ((int)(sizeof comPorts / sizeof comPorts[0]))
static int forcedCom;
static int initialized;

static const unsigned char mac[6] = {0x00, 0x1B, 0x2C, 0x3D, 0x4E, 0x5F};
static const unsigned char startIp[3][4] = {{192, 168, 1, 60}, {255, 255, 255, 0}, {192, 168, 1, 1}};

static void init_cards(void)
{
    if (initialized) return;
    initialized = 1;
    for (int i = 0; i < CARD_COUNT; i++) {
        Card *c = &cards[i];
        c->resets = 2;
        c->nvPod = 60;
        c->lowTempHyster = 3;
        memset(c->userCode, 0xFF, sizeof c->userCode);
        c->nvBuzzTime = 250;
        c->udpPort = 55108;
        if (c->type == 5) {
            memcpy(c->ip, startIp, sizeof startIp);
            memcpy(c->nvIp, startIp, sizeof startIp);
        }
    }
}

static Card *card_of(int handle)
{
    for (int i = 0; i < CARD_COUNT; i++)
        if (cards[i].open && HANDLE_BASE + cards[i].type == handle) return &cards[i];
    return NULL;
}

#define CARD_OR_FAIL(h) Card *c = card_of(h); if (!c) return WD_INVALID_HANDLE

static double env_reading(const char *name, double fallback)
{
    const char *s = getenv(name);
    return (s && *s) ? atof(s) : fallback;
}

static int open_card(int *pwdHandle, int type)
{
    init_cards();
    for (int i = 0; i < CARD_COUNT; i++) {
        Card *c = &cards[i];
        if ((type && c->type != type) || (c->com && forcedCom && c->com != forcedCom)) continue;
        c->open = 1;
        *pwdHandle = HANDLE_BASE + c->type;
        return WD_OK;
    }
    return WD_DEVICE_NOT_FOUND;
}

int WD_Open(int *pwdHandle) { return open_card(pwdHandle, 0); }

int WD_OpenEx(int *pwdHandle, int iType) { return open_card(pwdHandle, iType); }

int WD_ForceCom(int iCom)
{
    for (int i = 0; i < COM_COUNT; i++)
        if (comPorts[i] == iCom) { forcedCom = iCom; return WD_OK; }
    if (iCom) return WD_SERIAL_NO_COMM_PORT;
    forcedCom = 0;
    return WD_OK;
}

int WD_Close(int wdHandle)
{
    CARD_OR_FAIL(wdHandle);
    c->open = 0;
    return WD_OK;
}

int WD_GetDllVersion(int *pDllVersion)
{
    *pDllVersion = STAND_IN_VERSION;
    return WD_OK;
}

int WDH_GetMaxComPortCount(void) { return COM_COUNT; }

/* The caller's array holds WDH_GetMaxComPortCount() + 1 entries; a zero ends the list. */
void WDH_GetAvailableComPorts(int *iPnums)
{
    for (int i = 0; i < COM_COUNT; i++) iPnums[i] = comPorts[i];
    iPnums[COM_COUNT] = 0;
}

int WD_GetWDogType(int wdHandle, int *iType)
{
    CARD_OR_FAIL(wdHandle);
    *iType = c->type;
    return WD_OK;
}

int WD_GetComPortNum(int wdHandle, int *iCpn)
{
    CARD_OR_FAIL(wdHandle);
    *iCpn = c->com;
    return WD_OK;
}

int WD_GetDeviceInfo(int wdHandle, int *pStat, int *pDipSw, int *pVer, int *pTick, int *pDiag)
{
    CARD_OR_FAIL(wdHandle);
    int ethernet = c->type == 5, ipSet = ethernet && memcmp(c->ip[0], "\0\0\0\0", 4) != 0;
    *pStat = (c->pod ? 0x2 : 0x1) | (ipSet ? 0x20 | 0x40 : 0);
    *pDipSw = c->dsw;
    *pVer = c->ver;
    *pTick = c->tickles;
    *pDiag = 0x1 | 0x2 | (ethernet ? 0x4 : 0);
    return WD_OK;
}

int WD_GetTempTickle(int wdHandle, int *pTempw, int *pTempf, int *pTick)
{
    CARD_OR_FAIL(wdHandle);
    int halves = (int)floor(env_reading("WDOG_TEMP_C", 25.0) * 2 + 1e-9);
    *pTempw = (int)floor(halves / 2.0);
    *pTempf = halves & 1;
    *pTick = ++c->tickles;
    return WD_OK;
}

int WD_SetPowerOnDlyTimes(int wdHandle, int iPod, int iNvPod, int iSetFlag, int *pResFlag)
{
    CARD_OR_FAIL(wdHandle);
    if (iSetFlag & 0x1) c->pod = iPod;
    if (iSetFlag & 0x2) c->nvPod = iNvPod;
    *pResFlag = iSetFlag & 0x3;
    return WD_OK;
}

int WD_GetPowerOnDlyTimes(int wdHandle, int *pPod, int *pNvPod)
{
    CARD_OR_FAIL(wdHandle);
    *pPod = c->pod;
    *pNvPod = c->nvPod;
    return WD_OK;
}

int WD_SetWdogTimes(int wdHandle, int iWdTime, int iNvWdTime, int iFlag)
{
    CARD_OR_FAIL(wdHandle);
    if (iFlag & 0x1) c->holdTime = iWdTime;
    if (iFlag & 0x2) c->nvTime = iNvWdTime;
    return WD_OK;
}

/* The DIP-switch time is SW6-8 (low three bits); the serial cards have a longer table. */
static int dip_switch_time(const Card *c)
{
    static const int times[] = {5, 10, 30, 60, 300, 600, 1800, 3600};
    static const int serialTimes[] = {5, 10, 30, 60, 600, 1800, 3600, 7200};
    return (c->com ? serialTimes : times)[c->dsw & 7];
}

int WD_GetWdogTimes(int wdHandle, int *pWdTime, int *pNvWdTime, int *pHoldRegTime, int *pDipSwTime)
{
    CARD_OR_FAIL(wdHandle);
    *pDipSwTime = dip_switch_time(c);
    *pWdTime = c->pod ? 0xFFFF : (c->holdTime ? c->holdTime : *pDipSwTime);
    *pNvWdTime = c->nvTime;
    *pHoldRegTime = c->holdTime;
    return WD_OK;
}

int WD_GetResetCount(int wdHandle, int iFlag, int *pRstCnt)
{
    CARD_OR_FAIL(wdHandle);
    if (iFlag & 0x1) c->resets = 0;
    *pRstCnt = c->resets;
    return WD_OK;
}

int WD_GetSetNvTempOffset(int wdHandle, int iFlag, int iNvOffset, int *pCurOffset)
{
    CARD_OR_FAIL(wdHandle);
    if (iFlag & 0x1) c->tempOffset = iNvOffset;
    *pCurOffset = c->tempOffset;
    return WD_OK;
}

int WD_GetSetNvLowTempOption(int wdHandle, int *pFlag, int *pLowTempTrip1, int *pLowTempTrip2,
                             int *pLowTempHyster)
{
    CARD_OR_FAIL(wdHandle);
    if (*pFlag & 0x8000) {
        c->lowTempBits = *pFlag & 0xF;
        c->lowTemp1 = *pLowTempTrip1;
        c->lowTemp2 = *pLowTempTrip2;
        c->lowTempHyster = *pLowTempHyster;
        c->lowTempActive = 1;
    } else if (*pFlag & 0x80) {
        c->lowTempBits = c->lowTempActive = c->lowTemp1 = c->lowTemp2 = 0;
        c->lowTempHyster = 3;
    }
    *pFlag = c->lowTempBits | (c->lowTempActive ? 0x10 : 0);
    *pLowTempTrip1 = c->lowTemp1;
    *pLowTempTrip2 = c->lowTemp2;
    *pLowTempHyster = c->lowTempHyster;
    return WD_OK;
}

int WD_GetSetNvUserCode(int wdHandle, int iFlag, const unsigned char *pNvUserCode,
                        unsigned char *pCurNvUserCode)
{
    CARD_OR_FAIL(wdHandle);
    if (iFlag & 0x1) memcpy(c->userCode, pNvUserCode, sizeof c->userCode);
    memcpy(pCurNvUserCode, c->userCode, sizeof c->userCode);
    return WD_OK;
}

/* The serial cards' firmware 2.05 has no NV relay pulse. */
int WD_GetSetNvRelayPulse(int wdHandle, int iFlag, int iNvRelayPulse, int *pCurRelayPulse)
{
    CARD_OR_FAIL(wdHandle);
    if (c->com) return WD_SERIAL_FIRMWARE_ERROR;
    if (iFlag & 0x1) c->relayPulse = iNvRelayPulse;
    *pCurRelayPulse = c->relayPulse;
    return WD_OK;
}

int WD_SetBuzzer(int wdHandle, int iBuzzTime, int iNvBuzzTime, int iFlags)
{
    CARD_OR_FAIL(wdHandle);
    if (iFlags & 0x1) c->buzzNow = iBuzzTime;
    if (iFlags & 0x2) c->nvBuzzTime = iNvBuzzTime;
    if (iFlags & 0x8000) c->buzzDisabled = (iFlags & 0x2000) != 0;
    return WD_OK;
}

int WD_GetBuzzer(int wdHandle, int *pFlag, int *pBuzzTime)
{
    CARD_OR_FAIL(wdHandle);
    *pBuzzTime = (*pFlag & 0x10000) ? c->buzzNow : c->nvBuzzTime;
    *pFlag = (*pFlag & 0x10000) | (c->buzzDisabled ? 0x2000 | 0x1000 : 0);
    return WD_OK;
}

int WD_GetDigitalIn(int wdHandle, int *pExtCount, int *pDi, int iFlag)
{
    CARD_OR_FAIL(wdHandle);
    if (iFlag & 0x20) c->nvEdge = (iFlag & 0x10) != 0;
    int level = (int)env_reading("WDOG_DIGITAL_IN", 0) & 1, edge = level != c->lastDigIn;
    c->lastDigIn = level;
    c->extCount += edge;
    *pExtCount = c->extCount;
    *pDi = level | (edge ? 0x2 : 0) | (c->nvEdge ? 0x40 : 0);
    return WD_OK;
}

/* The bits of mask in old, replaced by those of value. */
static int replace_bits(int old, int mask, int value) { return (old & ~mask) | (value & mask); }

/* The PCI cards have PCI relays instead, and the external serial card has no AUX relay. */
int WD_GetSetAuxRelay(int wdHandle, int iRelaySet, int *pRelayGet)
{
    CARD_OR_FAIL(wdHandle);
    if (c->type == 2 || c->type == 4 || c->type == 7) return WD_INVALID_COMMAND;
    if (iRelaySet & 0x100) c->auxBits = replace_bits(c->auxBits, 0x1, iRelaySet);
    if (iRelaySet & 0x200) c->auxBits = replace_bits(c->auxBits, 0x6, iRelaySet);
    if (iRelaySet & 0x800) c->auxBits = replace_bits(c->auxBits, 0x80, iRelaySet);
    *pRelayGet = c->auxBits;
    return WD_OK;
}

int WD_GetSetPciRelays(int wdHandle, int iRelaySet, int *pRelayGet)
{
    CARD_OR_FAIL(wdHandle);
    if (iRelaySet & 0x100) c->pciRelays = replace_bits(c->pciRelays, 0x1, iRelaySet);
    if (iRelaySet & 0x200) c->pciRelays = replace_bits(c->pciRelays, 0x2, iRelaySet);
    if (iRelaySet & 0x800) c->pciNvInvert = (iRelaySet & 0x10) != 0;
    *pRelayGet = c->pciRelays | (c->pciNvInvert ? 0x20 : 0);
    return WD_OK;
}

int WD_GetSetPowerModule(int wdHandle, int iFlagSet, int *iFlagGet)
{
    CARD_OR_FAIL(wdHandle);
    if (iFlagSet == 1 || iFlagSet == 2) c->powerModule = iFlagSet == 1;
    *iFlagGet = c->powerModule;
    return WD_OK;
}

int WD_GetAnalogIn(int wdHandle, int *pAi)
{
    CARD_OR_FAIL(wdHandle);
    *pAi = (int)env_reading("WDOG_ANALOG_IN", 0) & 0xFF;
    return WD_OK;
}

int WD_GetSetPciDigitalInOut(int wdHandle, int iDigOut, int *pDigIn, int iFlag)
{
    CARD_OR_FAIL(wdHandle);
    if (iFlag & 0x1) c->pciOut = iDigOut & 0xF;
    *pDigIn = (((int)env_reading("WDOG_PCI_DIGITAL_IN", 0) & 0xF) << 4) | c->pciOut;
    return WD_OK;
}

/* Index 0 of ip/nvIp is the address, 1 the subnet mask, 2 the gateway. */
int WD_SetIpAddresses(int wdHandle, int iFlag, const unsigned char *pIpAddress,
                      const unsigned char *pSubMskAddress, const unsigned char *pGwAddress, int *pUnUsed)
{
    CARD_OR_FAIL(wdHandle);
    const unsigned char *given[3] = {pIpAddress, pSubMskAddress, pGwAddress};
    for (int i = 0; i < 3; i++) {
        if (iFlag & 0x1) memcpy(c->ip[i], given[i], 4);
        if (iFlag & 0x2) memcpy(c->nvIp[i], given[i], 4);
    }
    *pUnUsed = 0;
    return WD_OK;
}

int WD_GetIpAddresses(int wdHandle, int iFlag, unsigned char *pIpAddress, unsigned char *pSubMskAddress,
                      unsigned char *pGwAddress, int *pUnUsed)
{
    CARD_OR_FAIL(wdHandle);
    unsigned char (*from)[4] = (iFlag & 0x1) ? c->nvIp : c->ip;
    memcpy(pIpAddress, from[0], 4);
    memcpy(pSubMskAddress, from[1], 4);
    memcpy(pGwAddress, from[2], 4);
    *pUnUsed = 0;
    return WD_OK;
}

int WD_GetSetNvUdpPortNum(int wdHandle, int iFlag, int iPort, int *pCurPort)
{
    CARD_OR_FAIL(wdHandle);
    if (iFlag & 0x1) c->udpPort = iPort;
    *pCurPort = c->udpPort;
    return WD_OK;
}

int WD_GetMacAddress(int wdHandle, unsigned char *pMacAddress)
{
    CARD_OR_FAIL(wdHandle);
    memcpy(pMacAddress, mac, sizeof mac);
    return WD_OK;
}
