/* Stand-in for the PA_RTF merge library (PA_RTF.dll / PA_RTF_64.dll / papmsword.dll), built as libPA_RTF.so and
 * mapped with a Mono <dllmap>. It rewrites an RTF file in place from the merge data file the program writes
 * (temp\msdata.txt) and logs what it did. Placeholder syntax (see README.md):
 *   <name>                       the value of field "name" (a "*!F!*" record)
 *   <list> ... </list>           the text between is repeated once per row of list "list" ("*!L!*" records),
 *                                with <name> inside taken from that row, then from the single fields.
 * A placeholder with no value is left as it is. Values are written RTF-escaped ({, } and non-ASCII characters). */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

typedef struct { char *name, *value; } field;
typedef struct { field *f; int n, cap; } row;
typedef struct { char *name; row *rows; int n, cap; } list;

static row singles;
static list *lists;
static int nlists, caplists;


static void add_field(row *r, const char *name, const char *value) {
    if (r->n == r->cap) { r->cap = r->cap ? 2 * r->cap : 16; r->f = realloc(r->f, r->cap * sizeof(field)); }
    r->f[r->n].name = strdup(name); r->f[r->n].value = strdup(value); r->n++;
}

static const char *find_value(const row *r, const char *name, size_t len) {
    for (int i = 0; i < r->n; i++)
        if (strlen(r->f[i].name) == len && strncmp(r->f[i].name, name, len) == 0) return r->f[i].value;
    return NULL;
}

static list *get_list(const char *name, size_t len) {
    for (int i = 0; i < nlists; i++)
        if (strlen(lists[i].name) == len && strncmp(lists[i].name, name, len) == 0) return &lists[i];
    return NULL;
}

/* A list row ends where a field name repeats within it. */
static void add_list_field(const char *lname, const char *name, const char *value) {
    list *l = get_list(lname, strlen(lname));
    if (!l) {
        if (nlists == caplists) { caplists = caplists ? 2 * caplists : 8; lists = realloc(lists, caplists * sizeof(list)); }
        l = &lists[nlists++]; memset(l, 0, sizeof *l); l->name = strdup(lname);
    }
    if (l->n == 0 || find_value(&l->rows[l->n - 1], name, strlen(name))) {
        if (l->n == l->cap) { l->cap = l->cap ? 2 * l->cap : 8; l->rows = realloc(l->rows, l->cap * sizeof(row)); }
        memset(&l->rows[l->n++], 0, sizeof(row));
    }
    add_field(&l->rows[l->n - 1], name, value);
}

static char *path_of(const char *p) {   /* the program passes Windows-style paths */
    char *d = strdup(p);
    for (char *c = d; *c; c++) if (*c == '\\') *c = '/';
    return d;
}

static char *read_all(const char *path, size_t *len) {
    FILE *f = fopen(path, "rb");
    if (!f) return NULL;
    fseek(f, 0, SEEK_END); long n = ftell(f); fseek(f, 0, SEEK_SET);
    char *b = malloc(n + 1); *len = fread(b, 1, n, f); b[*len] = 0; fclose(f);
    return b;
}

static void trim_eol(char *s) { size_t n = strlen(s); while (n && (s[n - 1] == '\n' || s[n - 1] == '\r')) s[--n] = 0; }

/* Reads the records: "*!F!*" then "name value", or "*!L!*" then "count list name value". */
static int read_data(const char *path) {
    size_t len; char *text = read_all(path, &len);
    if (!text) return -1;
    char *save, *line = strtok_r(text, "\n", &save), *kind = NULL;
    for (; line; line = strtok_r(NULL, "\n", &save)) {
        trim_eol(line);
        if (!strcmp(line, "*!F!*") || !strcmp(line, "*!L!*")) { kind = line; continue; }
        if (!kind) continue;
        if (kind[2] == 'F') {
            char *sp = strchr(line, ' ');
            if (sp) { *sp = 0; add_field(&singles, line, sp + 1); } else add_field(&singles, line, "");
        } else {
            char *a = strchr(line, ' '), *b = a ? strchr(a + 1, ' ') : NULL, *c = b ? strchr(b + 1, ' ') : NULL;
            if (!b) continue;
            *b = 0;
            if (c) { *c = 0; add_list_field(a + 1, b + 1, c + 1); } else add_list_field(a + 1, b + 1, "");
        }
        kind = NULL;
    }
    free(text);
    return 0;
}

typedef struct { char *s; size_t n, cap; } buf;
static void put(buf *b, const char *s, size_t n) {
    if (b->n + n + 1 > b->cap) { b->cap = (b->n + n + 1) * 2; b->s = realloc(b->s, b->cap); }
    memcpy(b->s + b->n, s, n); b->n += n; b->s[b->n] = 0;
}

/* Writes a UTF-8 value as RTF text. The program marks a currency symbol with a backslash before it ("\\£"): the
 * symbol is written as its \u escape. Other backslashes are kept, as the program's own RTF escapes ("\\u8364\\'80"). */
static void put_value(buf *b, const char *v) {
    char tmp[32];
    for (const unsigned char *p = (const unsigned char *)v; *p; p++) {
        if (*p == '{' || *p == '}') { put(b, "\\", 1); put(b, (const char *)p, 1); }
        else if (*p == '\r' || (*p == '\\' && p[1] >= 0x80)) continue;
        else if (*p == '\n') put(b, "\\par ", 5);
        else if (*p < 0x80) put(b, (const char *)p, 1);
        else {
            unsigned cp; int extra;
            if ((*p & 0xE0) == 0xC0) { cp = *p & 0x1F; extra = 1; }
            else if ((*p & 0xF0) == 0xE0) { cp = *p & 0x0F; extra = 2; }
            else { cp = *p & 0x07; extra = 3; }
            for (; extra && p[1]; extra--) cp = (cp << 6) | (*++p & 0x3F);
            snprintf(tmp, sizeof tmp, "\\u%d?", cp > 32767 ? (int)cp - 65536 : (int)cp);
            put(b, tmp, strlen(tmp));
        }
    }
}

static int merged, missing;

/* Fills the placeholders of text[0..len) from the row (when given), then from the single fields. */
static void merge(buf *out, const char *text, size_t len, const row *r) {
    size_t i = 0;
    while (i < len) {
        const char *lt = memchr(text + i, '<', len - i);
        if (!lt) { put(out, text + i, len - i); break; }
        size_t at = lt - text;
        put(out, text + i, at - i);
        const char *gt = memchr(lt, '>', len - at);
        size_t nlen = gt ? (size_t)(gt - lt - 1) : 0;
        int ok = gt && nlen > 0 && lt[1] != '/';
        for (size_t k = 1; ok && k <= nlen; k++) if (!(lt[k] == '_' || (lt[k] >= '0' && lt[k] <= '9') || ((lt[k] | 32) >= 'a' && (lt[k] | 32) <= 'z'))) ok = 0;
        if (!ok) { put(out, lt, 1); i = at + 1; continue; }
        list *l = r ? NULL : get_list(lt + 1, nlen);
        if (l) {   /* a list block: repeat its body for every row */
            char close[256]; snprintf(close, sizeof close, "</%.*s>", (int)nlen, lt + 1);
            const char *body = gt + 1, *end = strstr(body, close);
            if (end && end < text + len) {
                for (int k = 0; k < l->n; k++) merge(out, body, end - body, &l->rows[k]);
                i = (end - text) + strlen(close);
                continue;
            }
        }
        const char *v = r ? find_value(r, lt + 1, nlen) : NULL;
        if (!v) v = find_value(&singles, lt + 1, nlen);
        if (v) { put_value(out, v); merged++; } else { put(out, lt, nlen + 2); missing++; }
        i = at + nlen + 2;
    }
}

int parsemsword_RTF(char **rtf, char **data, char **log) {
    char *rtfpath = path_of(*rtf), *datapath = path_of(*data), *logpath = path_of(*log);
    FILE *lg = fopen(logpath, "w");
    size_t len; char *text = read_all(rtfpath, &len);
    int rc = 0;
    merged = missing = 0;
    if (!text) { if (lg) fprintf(lg, "cannot read %s\n", rtfpath); rc = 1; }
    else if (read_data(datapath) != 0) { if (lg) fprintf(lg, "cannot read %s\n", datapath); rc = 2; }
    else {
        buf out = {0};
        merge(&out, text, len, NULL);
        FILE *f = fopen(rtfpath, "wb");
        if (f) { fwrite(out.s, 1, out.n, f); fclose(f); } else rc = 3;
        if (lg) fprintf(lg, "%s: %d fields merged, %d left unfilled, %d lists\n", rtfpath, merged, missing, nlists);
        free(out.s);
    }
    if (lg) fclose(lg);
    for (int i = 0; i < singles.n; i++) { free(singles.f[i].name); free(singles.f[i].value); }
    singles.n = 0;
    for (int i = 0; i < nlists; i++) {
        for (int k = 0; k < lists[i].n; k++) {
            for (int j = 0; j < lists[i].rows[k].n; j++) { free(lists[i].rows[k].f[j].name); free(lists[i].rows[k].f[j].value); }
            free(lists[i].rows[k].f);
        }
        free(lists[i].rows); free(lists[i].name);
    }
    nlists = 0;
    free(text); free(rtfpath); free(datapath); free(logpath);
    return rc;
}

int parsemsword_RTF_64(char **rtf, char **data, char **log) { return parsemsword_RTF(rtf, data, log); }
