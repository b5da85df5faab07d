/*
 * Stand-in for the native _blowfish.dll (BlowFishEncode / BlowFishDecode), built as lib_blowfish.so,
 * which Mono loads for `Lib "_blowfish.dll"`.
 * Blowfish (OpenSSL's low-level BF_* functions of libcrypto), CBC with a zero IV, PKCS#5 padding;
 * the ciphertext is written in base 32 with the alphabet 0-9A-V (5 bits a character, high bits first).
 * Each call takes the key, the input and an output buffer (the callers pass 1024 characters) and
 * writes a NUL-terminated string; it returns the length written, or -1 (with an empty output)
 * when the input is too long, holds a character outside the alphabet or does not decrypt to UTF-8 text
 * (Mono hands the output back as a UTF-8 string and throws on an ill-formed one).
 * Build: gcc -shared -fPIC -O2 -Wno-deprecated-declarations -o lib_blowfish.so blowfish.c -lcrypto
 */
#include <string.h>
#include <openssl/blowfish.h>

#define OUT_MAX 1024

static const char ALPHABET[] = "0123456789ABCDEFGHIJKLMNOPQRSTUV";

static void crypt_buf(const char *key, unsigned char *buf, size_t len, int enc)
{
    BF_KEY k;
    unsigned char iv[8] = {0};
    BF_set_key(&k, (int)strlen(key), (const unsigned char *)key);
    BF_cbc_encrypt(buf, buf, (long)len, &k, iv, enc);
}

long BlowFishEncode(const char *key, const char *input, char *output)
{
    unsigned char buf[OUT_MAX];
    size_t n = strlen(input), len = (n / 8 + 1) * 8, i, o = 0;
    unsigned int acc = 0, bits = 0;

    output[0] = '\0';
    if ((len * 8 + 4) / 5 >= OUT_MAX) return -1;
    memcpy(buf, input, n);
    memset(buf + n, (int)(len - n), len - n);
    crypt_buf(key, buf, len, BF_ENCRYPT);

    for (i = 0; i < len; i++) {
        acc = (acc << 8) | buf[i];
        bits += 8;
        while (bits >= 5) {
            bits -= 5;
            output[o++] = ALPHABET[(acc >> bits) & 31];
        }
    }
    if (bits > 0) output[o++] = ALPHABET[(acc << (5 - bits)) & 31];
    output[o] = '\0';
    return (long)o;
}

/* well-formed UTF-8 (the table of RFC 3629) */
static int is_utf8(const unsigned char *p, size_t len)
{
    size_t i = 0, k, n;
    while (i < len) {
        unsigned char c = p[i], lo = 0x80, hi = 0xBF;
        if (c < 0x80) { i++; continue; }
        else if (c >= 0xC2 && c <= 0xDF) n = 1;
        else if (c >= 0xE0 && c <= 0xEF) { n = 2; if (c == 0xE0) lo = 0xA0; if (c == 0xED) hi = 0x9F; }
        else if (c >= 0xF0 && c <= 0xF4) { n = 3; if (c == 0xF0) lo = 0x90; if (c == 0xF4) hi = 0x8F; }
        else return 0;
        if (i + n >= len) return 0;
        if (p[i + 1] < lo || p[i + 1] > hi) return 0;
        for (k = 2; k <= n; k++)
            if (p[i + k] < 0x80 || p[i + k] > 0xBF) return 0;
        i += n + 1;
    }
    return 1;
}

long BlowFishDecode(const char *key, const char *input, char *output)
{
    unsigned char buf[OUT_MAX];
    size_t n = strlen(input), len = 0, i, pad;
    unsigned int acc = 0, bits = 0;

    output[0] = '\0';
    if (n >= OUT_MAX) return -1;
    for (i = 0; i < n; i++) {
        const char *p = strchr(ALPHABET, input[i]);
        if (input[i] == '\0' || p == NULL) return -1;
        acc = (acc << 5) | (unsigned int)(p - ALPHABET);
        bits += 5;
        if (bits >= 8) {
            bits -= 8;
            buf[len++] = (unsigned char)(acc >> bits);
        }
    }
    if (len == 0 || len % 8 != 0) return -1;
    crypt_buf(key, buf, len, BF_DECRYPT);

    pad = buf[len - 1];
    if (pad < 1 || pad > 8) return -1;
    for (i = len - pad; i < len; i++)
        if (buf[i] != pad) return -1;
    len -= pad;
    if (!is_utf8(buf, len)) return -1;
    memcpy(output, buf, len);
    output[len] = '\0';
    return (long)len;
}
