/* Stand-in for matrix32.dll, the driver of the MatriX licence dongle (a USB device with a
   Windows DLL) that Form1.vb declares. Built next to the exe as libmatrix32.so, where Mono finds
   it for Lib "matrix32.dll". No dongle is ever present: Dongle_Count answers 0 and every read
   fails, so the program runs unlicensed. Nothing switches this. */

int Init_MatrixAPI(void) { return 0; }

int Release_MatrixAPI(void) { return 0; }

int Dongle_MemSize(int DNG_Nr, int DNG_Port) { return -1; }

int Dongle_Version(int DNG_Nr, int DNG_Port) { return -1; }

int Dongle_ReadSerNr(int UserCode, short DNG_Nr, short DNG_Port) { return -1; }

int Dongle_Count(int DNG_Port) { return 0; }

int Dongle_ReadData(int UserCode, int *DataIn, int MaxVar, int DNG_Nr, int DNG_Port) { return -1; }

short Dongle_EncryptData(int UserCode, int *DataBlock, short DNG_Nr, short DNG_Port) { return -1; }

short Dongle_DecryptData(int UserCode, int *DataBlock, short DNG_Nr, short DNG_Port) { return -1; }
