/* Stand-in for the counter module's driver TCUSB4I.dll and for the 4-channel USB counter module
   itself, for running and testing the program where neither exists. Built as libTCUSB4I.so,
   which Mono loads for Lib "TCUSB4I.dll":
       gcc -shared -fPIC -o stubs/libTCUSB4I.so stubs/TCUSB4I.c
   One simulated module, number 1, plugged in when the environment variable TCUSB4I_SN holds its
   serial number. Its four encoders move between reads by a fixed step each, and its time base by
   a fixed amount, so every value is worked out from the calls made. */
#include <stdint.h>
#include <stdlib.h>

#define DONE 0
#define BAD_SN 1
#define BAD_NUMERO 2
#define NO_MODULE 3
#define NOT_OPEN 4

#define FIRMWARE_VERSION 2
#define DLL_VERSION 1
#define COUNTS_PER_TURN 64
#define TIME_PER_READ 100

static const int32_t step[4] = { 7, -3, 11, -5 };

static int opened;
static int32_t pos[4], posLatch[4];
static uint32_t time, timeLatch;
static uint8_t latched;

static int check(int numero)
{
    return opened && numero == 1 ? DONE : NOT_OPEN;
}

/* A channel number out of 1 to 4 is refused as a wrong number. */
static int checkVoie(int numero, int voie)
{
    int err = check(numero);
    return err == DONE && (voie < 1 || voie > 4) ? BAD_NUMERO : err;
}

int TCUSB4I_OpenN(int numero, uint32_t sn)
{
    const char *plugged = getenv("TCUSB4I_SN");
    int i;
    if (plugged == NULL || *plugged == '\0')
        return NO_MODULE;
    if (numero != 1)
        return BAD_NUMERO;
    if (sn != strtoul(plugged, NULL, 10))
        return BAD_SN;
    for (i = 0; i < 4; i++)
        pos[i] = posLatch[i] = 0;
    time = timeLatch = 0;
    latched = 0;
    opened = 1;
    return DONE;
}

int TCUSB4I_Close(int numero)
{
    int err = check(numero);
    if (err == DONE)
        opened = 0;
    return err;
}

int TCUSB4I_Refresh(int numero)
{
    int i, err = check(numero);
    if (err != DONE)
        return err;
    for (i = 0; i < 4; i++)
        pos[i] += step[i];
    time += TIME_PER_READ;
    return DONE;
}

int TCUSB4I_Version(int numero, uint8_t *versFirm, uint8_t *vers)
{
    int err = check(numero);
    if (err != DONE)
        return err;
    *versFirm = FIRMWARE_VERSION;
    *vers = DLL_VERSION;
    return DONE;
}

int TCUSB4I_Latch(int numero)
{
    int i, err = check(numero);
    if (err != DONE)
        return err;
    for (i = 0; i < 4; i++)
        posLatch[i] = pos[i];
    timeLatch = time;
    latched = 1;
    return DONE;
}

int TCUSB4I_RAZLatch(int numero)
{
    int i, err = check(numero);
    if (err != DONE)
        return err;
    for (i = 0; i < 4; i++)
        posLatch[i] = 0;
    timeLatch = 0;
    latched = 0;
    return DONE;
}

int TCUSB4I_RAZPos(int numero, int voies)
{
    int i, err = check(numero);
    if (err != DONE)
        return err;
    for (i = 0; i < 4; i++)
        if (voies & (1 << i))
            pos[i] = 0;
    return DONE;
}

int TCUSB4I_Pos(int numero, int voie, int32_t *p)
{
    int err = checkVoie(numero, voie);
    if (err != DONE)
        return err;
    *p = pos[voie - 1];
    return DONE;
}

int TCUSB4I_PosLatch(int numero, int voie, int32_t *p)
{
    int err = checkVoie(numero, voie);
    if (err != DONE)
        return err;
    *p = posLatch[voie - 1];
    return DONE;
}

int TCUSB4I_Time(int numero, uint32_t *t)
{
    int err = check(numero);
    if (err != DONE)
        return err;
    *t = time;
    return DONE;
}

int TCUSB4I_TimeLatch(int numero, uint32_t *t)
{
    int err = check(numero);
    if (err != DONE)
        return err;
    *t = timeLatch;
    return DONE;
}

int TCUSB4I_InputLE(int numero, uint8_t *etat)
{
    int err = check(numero);
    if (err != DONE)
        return err;
    *etat = latched;
    return DONE;
}

/* Bits 8 A and 4 B in quadrature, 2 Z for the first eighth of each turn, 1 I for its second half. */
int TCUSB4I_Status(int numero, int voie, uint8_t *etat)
{
    int32_t phase;
    int err = checkVoie(numero, voie);
    if (err != DONE)
        return err;
    phase = ((pos[voie - 1] % COUNTS_PER_TURN) + COUNTS_PER_TURN) % COUNTS_PER_TURN;
    *etat = 0;
    if ((phase & 3) == 1 || (phase & 3) == 2)
        *etat |= 8;
    if ((phase & 3) >= 2)
        *etat |= 4;
    if (phase < COUNTS_PER_TURN / 8)
        *etat |= 2;
    if (phase >= COUNTS_PER_TURN / 2)
        *etat |= 1;
    return DONE;
}
