/* Stand-in for mmagic1F.dll, the Windows licence library that mmagicF.vb binds with Declare.
   It exports the functions SetLisence calls and accepts no key: mfCheckKey always answers false
   and mfWriteCode stores nothing. Built by the build as mmagic1F.dll beside ManagePlan.exe. */
typedef struct { int nVersion; } MF_INITIAL;

void *mfInitial(MF_INITIAL *initial) { (void)initial; return 0; }

int mfCheckKey(int figure, int id, int *subId, const char *productKey)
{
    (void)figure; (void)id; (void)subId; (void)productKey;
    return 0;
}

int mfWriteCode(int key, const char *subKey, const char *name, int reserved,
                const char *productKey, int id, int *subId)
{
    (void)key; (void)subKey; (void)name; (void)reserved; (void)productKey; (void)id; (void)subId;
    return -1;
}
