/* Stand-in for ROCKEY2.DLL, the Rockey2 USB key library: this machine has no key attached,
   so the program runs in its own demo mode. */
#define RY2ERR_NO_SUCH_DEVICE ((int)0xA0100001)
#define RY2ERR_NOT_OPENED_DEVICE ((int)0xA0100002)

int RY2_Find(void) { return 0; }

int RY2_Open(int mode, int uid, int *hid) { *hid = 0; return RY2ERR_NO_SUCH_DEVICE; }

int RY2_Read(int handle, int block_index, char *buffer512) { return RY2ERR_NOT_OPENED_DEVICE; }

void RY2_Close(int handle) { }
