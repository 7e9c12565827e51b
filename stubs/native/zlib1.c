/* Stand-in for Windows' zlib1.dll as the program's DllImports use it: compress, uncompress and
   compressBound with 32-bit (int) lengths, handed on to the machine's libz.so.1, whose uLong
   lengths are 64-bit here. Our names equal zlib's, so zlib is reached by dlopen/dlsym, not -lz.
   Build: gcc -shared -fPIC -O2 -o build/libzlib1.so stubs/native/zlib1.c -ldl */
#include <dlfcn.h>

typedef int (*zcopy)(unsigned char *, unsigned long *, const unsigned char *, unsigned long);
typedef unsigned long (*zbound)(unsigned long);

static void *zsym(const char *name)
{
    static void *lib;
    if (!lib) lib = dlopen("libz.so.1", RTLD_NOW | RTLD_LOCAL);
    return lib ? dlsym(lib, name) : 0;
}

static int zcall(const char *name, unsigned char *dest, int *destLen, const unsigned char *src, int srcLen)
{
    zcopy f = (zcopy)zsym(name);
    unsigned long d = (unsigned int)*destLen;
    int r;
    if (!f) return -2; /* Z_STREAM_ERROR */
    r = f(dest, &d, src, (unsigned int)srcLen);
    *destLen = (int)d;
    return r;
}

int compress(unsigned char *dest, int *destLen, const unsigned char *src, int srcLen)
{
    return zcall("compress", dest, destLen, src, srcLen);
}

int uncompress(unsigned char *dest, int *destLen, const unsigned char *src, int srcLen)
{
    return zcall("uncompress", dest, destLen, src, srcLen);
}

int compressBound(int srcLen)
{
    zbound f = (zbound)zsym("compressBound");
    return f ? (int)f((unsigned int)srcLen) : 0;
}
