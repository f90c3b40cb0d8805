/* Stand-in for AttacheFichier.dll, the attachment library, for the one call on the
 * program's paths: Base64CompresseeVersFichier (Mdl_Commun.sCommunB64VersFichier, the
 * 6034/6035 statistics). Built as libAttacheFichier.so beside the program, linked to zlib.
 * The packed file is base64 text of a gzip stream, whose header carries the file's name. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <zlib.h>

/* Decodes base64 text (line breaks and spaces skipped) into out; returns the byte count. */
static size_t base64_decode(const char *in, unsigned char *out)
{
    static const char alphabet[] =
        "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789+/";
    unsigned long bits = 0;
    int nbits = 0;
    size_t n = 0;
    const char *c;

    for (; *in && *in != '='; in++) {
        c = strchr(alphabet, *in);
        if (!c) continue;
        bits = (bits << 6) | (unsigned long)(c - alphabet);
        nbits += 6;
        if (nbits >= 8) {
            nbits -= 8;
            out[n++] = (unsigned char)(bits >> nbits);
        }
    }
    return n;
}

/* Unpacks the base64 gzip text base64 into the folder repExtraction under the name its
 * header carries, and puts that name (without folder) in fichierRetour, at most buffLen
 * bytes with the final null. Returns 1 when the file is written, 0 otherwise. */
int Base64CompresseeVersFichier(const char *base64, const char *repExtraction,
                                char *fichierRetour, int buffLen)
{
    unsigned char *packed, out[16384];
    char name[1024], path[4096], *base, *p;
    size_t packed_len;
    z_stream zs;
    gz_header head;
    FILE *f = NULL;
    int rc, ok = 0;

    if (fichierRetour && buffLen > 0) fichierRetour[0] = '\0';
    if (!base64 || !repExtraction || !fichierRetour || buffLen < 1) return 0;
    packed = malloc(strlen(base64) * 3 / 4 + 3);
    if (!packed) return 0;
    packed_len = base64_decode(base64, packed);

    memset(&zs, 0, sizeof zs);
    memset(&head, 0, sizeof head);
    name[0] = '\0';
    head.name = (Bytef *)name;
    head.name_max = sizeof name - 1;
    if (inflateInit2(&zs, 16 + MAX_WBITS) != Z_OK) {
        free(packed);
        return 0;
    }
    inflateGetHeader(&zs, &head);
    zs.next_in = packed;
    zs.avail_in = (uInt)packed_len;
    do {
        zs.next_out = out;
        zs.avail_out = sizeof out;
        rc = inflate(&zs, Z_NO_FLUSH);
        if (rc != Z_OK && rc != Z_STREAM_END) break;
        if (!f) {
            if (head.done != 1 || !name[0]) break;
            name[sizeof name - 1] = '\0';
            for (p = name; *p; p++) if (*p == '\\') *p = '/';
            base = strrchr(name, '/') ? strrchr(name, '/') + 1 : name;
            snprintf(path, sizeof path, "%s", repExtraction);
            for (p = path; *p; p++) if (*p == '\\') *p = '/';
            snprintf(path + strlen(path), sizeof path - strlen(path), "%s%s",
                     path[0] && path[strlen(path) - 1] != '/' ? "/" : "", base);
            f = fopen(path, "wb");
            if (!f) break;
            memmove(name, base, strlen(base) + 1);
        }
        if (fwrite(out, 1, sizeof out - zs.avail_out, f) != sizeof out - zs.avail_out) break;
        if (rc == Z_STREAM_END) ok = 1;
    } while (rc != Z_STREAM_END && (zs.avail_in > 0 || zs.avail_out == 0));
    inflateEnd(&zs);
    free(packed);
    if (f && fclose(f) != 0) ok = 0;
    if (f && !ok) remove(path);
    if (ok) snprintf(fichierRetour, (size_t)buffLen, "%s", name);
    return ok;
}
