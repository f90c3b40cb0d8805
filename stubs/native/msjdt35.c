/* Stand-in for msjdt35.dll, a closed encryption library, for the three calls the program
 * makes (src/mdl_crypto.vb): file_decrypt ("d"), string_decrypt ("i") and
 * test_string_decrypt ("j"). Built as libmsjdt35.so beside the program.
 * A PLAIN stand-in: it decrypts nothing. What it is given to "decrypt" is taken as clear
 * text and copied as it is; the password plays no part and nothing is checked against it.
 * The sample data is written in clear for it. */
#include <stdio.h>
#include <string.h>

/* file_decrypt: copies the file InPath to OutPath. 1 when written, 0 otherwise. */
short d(const char *InPath, const char *OutPath, const char *pwd)
{
    char in[4096], out[4096], buf[8192], *p;
    FILE *fi, *fo;
    size_t n;
    int ok;

    (void)pwd;
    if (!InPath || !OutPath) return 0;
    snprintf(in, sizeof in, "%s", InPath);
    snprintf(out, sizeof out, "%s", OutPath);
    for (p = in; *p; p++) if (*p == '\\') *p = '/';
    for (p = out; *p; p++) if (*p == '\\') *p = '/';
    fi = fopen(in, "rb");
    if (!fi) return 0;
    fo = fopen(out, "wb");
    if (!fo) {
        fclose(fi);
        return 0;
    }
    ok = 1;
    while ((n = fread(buf, 1, sizeof buf, fi)) > 0)
        if (fwrite(buf, 1, n, fo) != n) ok = 0;
    fclose(fi);
    if (fclose(fo) != 0) ok = 0;
    return ok;
}

/* The buffer: 4 bytes of length, low first, in base 255 as chargerBD reads them, then the
 * value itself. */
static long value_length(const unsigned char *buf)
{
    return buf[0] + buf[1] * 255L + buf[2] * 255L * 255L + buf[3] * 255L * 255L * 255L;
}

/* string_decrypt: copies the value of the buffer into buf_resultat, which the caller sized
 * to that length, and ends it with a null. Returns the length. */
short i(const unsigned char *buf_aDechiffrer, const char *pass, char *buf_resultat)
{
    long len;

    (void)pass;
    if (!buf_aDechiffrer || !buf_resultat) return 0;
    len = value_length(buf_aDechiffrer);
    memcpy(buf_resultat, buf_aDechiffrer + 4, len);
    buf_resultat[len] = '\0';
    return (short)len;
}

/* test_string_decrypt: a clear buffer always reads, so 1. */
short j(const unsigned char *chaine, const char *pass)
{
    (void)pass;
    return chaine ? 1 : 0;
}
