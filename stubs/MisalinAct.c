/* Stands in for MisalinAct.dll, the native licence library that src/Attivazione.vb declares
   (the program's activation check, run by StartMisalinProtection at start and on close).
   Built as libMisalinAct.so beside the program. It never grants a licence: the two check
   values are always 0, so their Xor is never cryptoAC, whatever is passed in, and the
   program's own check calls Application.Exit as on a machine without a licence.
   Strings arrive as ANSI text (Declare without Ansi/Unicode); Boolean is a 4-byte BOOL. */
#include <stdint.h>

void FaCryptoStart(void) {}
void FaCryptoStop(void) {}
int32_t FaRunAsServer(void) { return 0; }
int32_t FaCryptoIsFullActivated(void) { return 0; }
void FaCheckSettings(void) {}
void FaDisplayCryptoInfo(void) {}
void FaCryptoActivate(void) {}

int32_t FaCryptoParams(const char *sTP, const char *sCP, const char *sCF, const char *sSharFolder,
                       int32_t bUsaTcp, int32_t iAC, int32_t iSC, int32_t iNE, int32_t iMD)
{
    return 0;
}

int32_t FaGetCheckValue1(int32_t chkv) { return 0; }
int32_t FaGetCheckValue2(int32_t chkv) { return 0; }
int32_t FaCryptoSetVars(const char *sVars) { return 0; }
