/*
 * Stand-in for QuarodorFrameWork.dll, the Windows library that drives a fiscal mini-printer and
 * sends NFC-e to the tax authority's web service; neither can be had here. Built into
 * libQuarodorFrameWork.so beside CyvoTec.exe, which reaches it through the Declare lines of
 * src/DFW/Declaracoes.vb. It exports only the entry points that the program calls.
 * - Registry: the library's settings, kept as key=value lines in QuarodorRegistro.txt in the
 *   current folder; a key is PRODUCT\Chave (NFC-e keys under NFCE\).
 * - Printer (a device, plain stand-in): text is appended to QuarodorImpressora.txt in the current
 *   folder, <l></l> as a line break; off-line (-50) while no DUAL\PortaComunicacao is set.
 * - Web service (a server, plain stand-in): always answers that it is on line.
 * - NFC-e receipt: phases, items, discounts, surcharges, totals, payments, issue and cancel, kept
 *   in memory for the process.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <time.h>

#define REGISTRO "QuarodorRegistro.txt"
#define IMPRESSORA "QuarodorImpressora.txt"
#define S(x) ((x) ? (x) : "")
#define MAX_ITENS 999
#define MAX_PAGTOS 20
#define MAX_NOTAS 1000

/* ---- registry ---- */

static int e_da_chave(const char *linha, const char *chave, size_t n)
{
    return strncasecmp(linha, chave, n) == 0 && linha[n] == '=';
}

static int reg_ler(const char *chave, char *valor, size_t tam)
{
    char linha[1024];
    size_t n = strlen(chave);
    FILE *f = fopen(REGISTRO, "r");
    if (!f)
        return 0;
    while (fgets(linha, sizeof linha, f)) {
        if (e_da_chave(linha, chave, n)) {
            linha[strcspn(linha, "\r\n")] = 0;
            snprintf(valor, tam, "%s", linha + n + 1);
            fclose(f);
            return 1;
        }
    }
    fclose(f);
    return 0;
}

static int reg_gravar(const char *chave, const char *valor)
{
    char linha[1024], *resto = NULL;
    size_t n = strlen(chave), tam = 0;
    FILE *m = open_memstream(&resto, &tam), *f;
    if (!m)
        return 0;
    if ((f = fopen(REGISTRO, "r"))) {
        while (fgets(linha, sizeof linha, f))
            if (!e_da_chave(linha, chave, n))
                fputs(linha, m);
        fclose(f);
    }
    fclose(m);
    f = fopen(REGISTRO, "w");
    if (f) {
        fprintf(f, "%s%s=%s\n", resto, chave, valor);
        fclose(f);
    }
    free(resto);
    return f != NULL;
}

/* A value read back goes into the caller's buffer, which the declarations document as 256 characters. */
#define ESPACO 257

int regAlterarValor_Quarodor(const char *chave, const char *valor)
{
    return reg_gravar(S(chave), S(valor));
}

int regRetornaValorChave_QuarodorFramework(const char *produto, const char *chave, char *valor)
{
    char nome[512];
    snprintf(nome, sizeof nome, "%s\\%s", S(produto), S(chave));
    return reg_ler(nome, valor, ESPACO);
}

int regAlterarValor_NFCe_Quarodor(const char *chave, const char *valor)
{
    char nome[512];
    snprintf(nome, sizeof nome, "NFCE\\%s", S(chave));
    return reg_gravar(nome, S(valor));
}

int regRetornarValor_NFCe_Quarodor(const char *chave, char *valor)
{
    char nome[512];
    snprintf(nome, sizeof nome, "NFCE\\%s", S(chave));
    return reg_ler(nome, valor, ESPACO) ? 1 : -2;
}

/* ---- printer ---- */

static int porta_configurada(void)
{
    char porta[256];
    return reg_ler("DUAL\\PortaComunicacao", porta, sizeof porta) && porta[0];
}

static int imprimir(const char *texto, size_t n)
{
    size_t i = 0;
    FILE *f = fopen(IMPRESSORA, "a");
    if (!f)
        return 0;
    while (i < n) {
        if (i + 7 <= n && strncmp(texto + i, "<l></l>", 7) == 0) {
            fputc('\n', f);
            i += 7;
        } else
            fputc(texto[i++], f);
    }
    fclose(f);
    return 1;
}

int eBuscarPortaVelocidade_DUAL_QuarodorFramework(void)
{
    return porta_configurada();
}

int iImprimirTexto_DUAL_QuarodorFramework(const char *texto, int iTam)
{
    size_t n = strlen(S(texto));
    if (!porta_configurada())
        return -50;
    if (iTam > 0 && (size_t)iTam < n)
        n = (size_t)iTam;
    return imprimir(S(texto), n);
}

/* ---- web service ---- */

int rStatusWS_NFCe_Quarodor(void)
{
    return 1;
}

/* ---- NFC-e receipt ---- */

typedef struct { int pct; double v; } Ajuste;            /* v == 0: none */
typedef struct {
    char desc[128], cod[64], un[16];
    double qtd, preco;
    Ajuste desconto, acrescimo;
    int cancelado;
} Item;
typedef struct { char forma[64]; double valor; } Pagamento;
typedef struct { int numero, cancelada; char chave[45]; } Nota;

static struct {
    int fase;                 /* 0 closed, 1 items, 2 totalizing, 3 paying, 4 closing */
    char consumidor[9][128];  /* CPF/CNPJ, name, street, number, district, city code, city, UF, CEP */
    Item itens[MAX_ITENS];
    int n_itens;
    Ajuste desconto, acrescimo;
    Pagamento pagtos[MAX_PAGTOS];
    int n_pagtos;
} cupom;
static Nota notas[MAX_NOTAS];
static int n_notas;

static double r2(double x)
{
    return (double)(long long)(x * 100 + (x < 0 ? -0.5 : 0.5)) / 100;
}

/* Digits with at most one decimal separator, comma or dot. */
static int numero(const char *s, double *v)
{
    double r = 0, escala = 0;
    int digitos = 0;
    while (*s == ' ')
        s++;
    for (; *s; s++) {
        if (*s >= '0' && *s <= '9') {
            r = r * 10 + (*s - '0');
            escala *= 10;
            digitos++;
        } else if ((*s == ',' || *s == '.') && escala == 0)
            escala = 1;
        else
            break;
    }
    while (*s == ' ')
        s++;
    if (*s || !digitos)
        return 0;
    *v = escala ? r / escala : r;
    return 1;
}

/* "001" is 1; anything but digits gives 0. */
static int indice(const char *s)
{
    double v;
    if (strpbrk(s, ",.") || !numero(s, &v) || v > 1e9)
        return 0;
    return (int)v;
}

/* "$", "%", "D$", "D%": discount (0); "A$", "A%": surcharge (1); else -1. */
static int tipo_ajuste(const char *t, int *pct)
{
    int acrescimo = (*t == 'A' || *t == 'a');
    if (acrescimo || *t == 'D' || *t == 'd')
        t++;
    if (strcmp(t, "$") != 0 && strcmp(t, "%") != 0)
        return -1;
    *pct = (*t == '%');
    return acrescimo;
}

/* An optional discount or surcharge: none when tipo is empty; 0 for a wrong type or value. */
static int ajuste_opcional(const char *tipo, const char *valor, Ajuste *desconto, Ajuste *acrescimo)
{
    Ajuste a = { 0, 0 };
    int e_acrescimo = 0;
    if (*S(tipo)) {
        e_acrescimo = tipo_ajuste(tipo, &a.pct);
        if (e_acrescimo < 0 || !numero(S(valor), &a.v))
            return 0;
    }
    *(e_acrescimo ? acrescimo : desconto) = a;
    return 1;
}

static double valor_ajuste(Ajuste a, double base)
{
    return r2(a.pct ? base * a.v / 100 : a.v);
}

static double bruto(const Item *it)
{
    return r2(it->qtd * it->preco);
}

static double liquido(const Item *it)
{
    double b = bruto(it);
    return it->cancelado ? 0 : r2(b - valor_ajuste(it->desconto, b) + valor_ajuste(it->acrescimo, b));
}

static double subtotal(void)
{
    double s = 0;
    int i;
    for (i = 0; i < cupom.n_itens; i++)
        s += liquido(&cupom.itens[i]);
    return r2(s);
}

static double total(void)
{
    double s = subtotal();
    return r2(s - valor_ajuste(cupom.desconto, s) + valor_ajuste(cupom.acrescimo, s));
}

static double pago(void)
{
    double s = 0;
    int i;
    for (i = 0; i < cupom.n_pagtos; i++)
        s += cupom.pagtos[i].valor;
    return r2(s);
}

/* The phase code for a call made outside its phase: -131 while no NFC-e is open. */
static int fora_de_fase(int codigo)
{
    return cupom.fase == 0 ? -131 : codigo;
}

/* The item calls: phase 1 and an item that exists and is not cancelled (-11 otherwise). */
static int item_na_venda(const char *numero_item, Item **it)
{
    int i = indice(S(numero_item));
    if (cupom.fase != 1)
        return fora_de_fase(-132);
    if (i < 1 || i > cupom.n_itens || cupom.itens[i - 1].cancelado)
        return -11;
    *it = &cupom.itens[i - 1];
    return 1;
}

static Pagamento *pagamento(const char *forma, int criar)
{
    int i;
    for (i = 0; i < cupom.n_pagtos; i++)
        if (strcasecmp(cupom.pagtos[i].forma, forma) == 0)
            return &cupom.pagtos[i];
    if (!criar || cupom.n_pagtos == MAX_PAGTOS)
        return NULL;
    snprintf(cupom.pagtos[cupom.n_pagtos].forma, sizeof cupom.pagtos[0].forma, "%s", forma);
    return &cupom.pagtos[cupom.n_pagtos++];
}

int rCFVerificarStatus_NFCe_Quarodor(void)
{
    return cupom.fase;
}

int aCFAbrir_NFCe_Quarodor(const char *cpf, const char *nome, const char *lgr, const char *nro,
                           const char *bairro, const char *cmun, const char *municipio,
                           const char *uf, const char *cep)
{
    const char *campos[9] = { cpf, nome, lgr, nro, bairro, cmun, municipio, uf, cep };
    int i;
    if (cupom.fase != 0)
        return -130;
    memset(&cupom, 0, sizeof cupom);
    for (i = 0; i < 9; i++)
        snprintf(cupom.consumidor[i], sizeof cupom.consumidor[i], "%s", S(campos[i]));
    cupom.fase = 1;
    return 1;
}

int aCFVender_NFCe_Quarodor(const char *aliquota, const char *quantidade, const char *preco,
                            const char *tipo, const char *valor, const char *codigo,
                            const char *unidade, const char *descricao)
{
    Item it;
    memset(&it, 0, sizeof it);
    (void)aliquota; /* no tax is computed on the receipt */
    if (cupom.fase != 1)
        return fora_de_fase(-132);
    it.qtd = 1;
    if (!*S(descricao) || !numero(S(preco), &it.preco) || (*S(quantidade) && !numero(quantidade, &it.qtd))
        || !ajuste_opcional(tipo, valor, &it.desconto, &it.acrescimo) || cupom.n_itens == MAX_ITENS)
        return -99;
    snprintf(it.desc, sizeof it.desc, "%s", descricao);
    snprintf(it.cod, sizeof it.cod, "%s", S(codigo));
    snprintf(it.un, sizeof it.un, "%s", S(unidade));
    cupom.itens[cupom.n_itens++] = it;
    return 1;
}

static int lancar_ajuste(const char *numero_item, const char *tipo, const char *valor, int acrescimo)
{
    Ajuste a = { 0, 0 };
    Item *it;
    int r;
    if ((r = item_na_venda(numero_item, &it)) != 1)
        return r;
    if (tipo_ajuste(S(tipo), &a.pct) != acrescimo || !numero(S(valor), &a.v))
        return -99;
    *(acrescimo ? &it->acrescimo : &it->desconto) = a;
    return 1;
}

int aCFLancarAcrescimoItem_NFCe_Quarodor(const char *numero_item, const char *tipo, const char *valor)
{
    return lancar_ajuste(numero_item, tipo, valor, 1);
}

int aCFLancarDescontoItem_NFCe_Quarodor(const char *numero_item, const char *tipo, const char *valor)
{
    return lancar_ajuste(numero_item, tipo, valor, 0);
}

static int cancelar_ajuste(const char *numero_item, int acrescimo)
{
    Ajuste *a;
    Item *it;
    int r;
    if ((r = item_na_venda(numero_item, &it)) != 1)
        return r;
    a = acrescimo ? &it->acrescimo : &it->desconto;
    if (a->v == 0)
        return -21;
    a->v = 0;
    return 1;
}

int aCFCancelarAcrescimoItem_NFCe_Quarodor(const char *numero_item)
{
    return cancelar_ajuste(numero_item, 1);
}

int aCFCancelarDescontoItem_NFCe_Quarodor(const char *numero_item)
{
    return cancelar_ajuste(numero_item, 0);
}

int aCFCancelarItemParcial_NFCe_Quarodor(const char *numero_item, const char *quantidade)
{
    double q = 0;
    Item *it;
    int r;
    if ((r = item_na_venda(numero_item, &it)) != 1)
        return r;
    if (*S(quantidade) && !numero(quantidade, &q))
        return -99;
    if (q - it->qtd > 1e-9)
        return -31;
    if (q == 0 || it->qtd - q < 1e-9)
        it->cancelado = 1;
    else
        it->qtd -= q;
    return 1;
}

int aCFCancelarItem_NFCe_Quarodor(const char *numero_item)
{
    return aCFCancelarItemParcial_NFCe_Quarodor(numero_item, "");
}

int aCFTotalizar_NFCe_Quarodor(const char *tipo, const char *valor)
{
    int i;
    if (cupom.fase != 1)
        return fora_de_fase(-133);
    for (i = 0; i < cupom.n_itens && cupom.itens[i].cancelado; i++)
        ;
    if (i == cupom.n_itens)
        return -30;
    if (!ajuste_opcional(tipo, valor, &cupom.desconto, &cupom.acrescimo))
        return -99;
    cupom.fase = 2;
    return 1;
}

int aCFEfetuarPagamento_NFCe_Quarodor(const char *forma, const char *valor)
{
    double v;
    Pagamento *p;
    if (cupom.fase != 2 && cupom.fase != 3)
        return fora_de_fase(-134);
    if (!*S(forma) || !numero(S(valor), &v) || !(p = pagamento(forma, 1)))
        return -99;
    p->valor = r2(p->valor + v);
    cupom.fase = pago() >= total() ? 4 : 3;
    return 1;
}

int aCFEstornarPagamento_NFCe_Quarodor(const char *estornada, const char *efetivada, const char *valor)
{
    double v;
    Pagamento *de, *para;
    if (cupom.fase != 3 && cupom.fase != 4)
        return fora_de_fase(-134);
    if (!(de = pagamento(S(estornada), 0)))
        return -12;
    v = de->valor;
    if ((*S(valor) && !numero(valor, &v)) || !*S(efetivada))
        return -99;
    if (v - de->valor > 1e-9)
        return -12;
    if (!(para = pagamento(efetivada, 1)))
        return -99;
    de->valor = r2(de->valor - v);
    para->valor = r2(para->valor + v);
    return 1;
}

static const char *reais(double v, char *buf)
{
    char *p;
    sprintf(buf, "%.2f", v);
    if ((p = strchr(buf, '.')))
        *p = ',';
    return buf;
}

/* 44 digits: UF, year and month, issuer CNPJ, model 65, series, number, emission type, code, check digit. */
static void chave_acesso(int nnf, const struct tm *t, char *chave)
{
    char cnpj[256] = "", digitos[15] = "00000000000000";
    int i, j, soma = 0, peso = 2, dv;
    reg_ler("NFCE\\CONFIGURACAO\\EmpCNPJ", cnpj, sizeof cnpj); /* left empty while no CNPJ is set */
    for (i = (int)strlen(cnpj) - 1, j = 13; i >= 0 && j >= 0; i--)
        if (cnpj[i] >= '0' && cnpj[i] <= '9')
            digitos[j--] = cnpj[i];
    sprintf(chave, "35%02d%02d%s65%03d%09d1%08d", t->tm_year % 100, t->tm_mon + 1, digitos, 1, nnf,
            (int)((time(NULL) * 7919 + nnf) % 100000000));
    for (i = 42; i >= 0; i--) {
        soma += (chave[i] - '0') * peso;
        peso = peso == 9 ? 2 : peso + 1;
    }
    dv = 11 - soma % 11;
    chave[43] = (char)('0' + (dv >= 10 ? 0 : dv));
    chave[44] = 0;
}

int tCFEncerrar_NFCe_Quarodor(const char *mensagem)
{
    char *txt = NULL, a[32], b[32], c[32], chave[45], quando[32];
    size_t tam = 0;
    double sub, tot;
    time_t agora = time(NULL);
    struct tm t = *localtime(&agora);
    int i, nnf = n_notas + 1;
    FILE *m;
    if (cupom.fase != 4)
        return fora_de_fase(-135);
    if (!(m = open_memstream(&txt, &tam)))
        return 0;
    chave_acesso(nnf, &t, chave);
    sub = subtotal();
    tot = total();
    strftime(quando, sizeof quando, "%d/%m/%Y %H:%M:%S", &t);
    fprintf(m, "<ce>DANFE NFC-e - Documento Auxiliar da Nota Fiscal de Consumidor Eletrônica</ce><l></l>"
               "------------------------------------------------<l></l>"
               "<c>Item Cod. Descricao Qtde Un VlrUnit VlrTot</c><l></l>");
    for (i = 0; i < cupom.n_itens; i++) {
        Item *it = &cupom.itens[i];
        double bt = bruto(it);
        fprintf(m, "<c>%03d %s %s %s %s X %s %s%s</c><l></l>", i + 1, it->cod, it->desc, reais(it->qtd, c), it->un,
                reais(it->preco, a), reais(bt, b), it->cancelado ? " CANCELADO" : "");
        if (!it->cancelado && it->desconto.v)
            fprintf(m, "<c>    Desconto -%s</c><l></l>", reais(valor_ajuste(it->desconto, bt), a));
        if (!it->cancelado && it->acrescimo.v)
            fprintf(m, "<c>    Acréscimo +%s</c><l></l>", reais(valor_ajuste(it->acrescimo, bt), a));
    }
    fprintf(m, "------------------------------------------------<l></l>SUBTOTAL R$ %s<l></l>", reais(sub, a));
    if (cupom.desconto.v)
        fprintf(m, "DESCONTO R$ -%s<l></l>", reais(valor_ajuste(cupom.desconto, sub), a));
    if (cupom.acrescimo.v)
        fprintf(m, "ACRÉSCIMO R$ +%s<l></l>", reais(valor_ajuste(cupom.acrescimo, sub), a));
    fprintf(m, "VALOR TOTAL R$ %s<l></l>FORMA DE PAGAMENTO Valor Pago<l></l>", reais(tot, a));
    for (i = 0; i < cupom.n_pagtos; i++)
        if (cupom.pagtos[i].valor)
            fprintf(m, "%s %s<l></l>", cupom.pagtos[i].forma, reais(cupom.pagtos[i].valor, a));
    fprintf(m, "TROCO R$ %s<l></l>------------------------------------------------<l></l>", reais(r2(pago() - tot), c));
    if (*S(mensagem))
        fprintf(m, "%s<l></l>", mensagem);
    fprintf(m, "<c>Número: %09d Série: %03d Emissão: %s</c><l></l><ce>CHAVE DE ACESSO</ce><l></l><c>", nnf, 1, quando);
    for (i = 0; i < 44; i += 4)
        fprintf(m, "%.4s%s", chave + i, i < 40 ? " " : "</c><l></l>");
    if (cupom.consumidor[0][0])
        fprintf(m, "CONSUMIDOR CPF/CNPJ: %s %s<l></l>", cupom.consumidor[0], cupom.consumidor[1]);
    else
        fprintf(m, "CONSUMIDOR NÃO IDENTIFICADO<l></l>");
    if (cupom.consumidor[2][0])
        fprintf(m, "%s, %s, %s, %s-%s %s<l></l>", cupom.consumidor[2], cupom.consumidor[3], cupom.consumidor[4],
                cupom.consumidor[6], cupom.consumidor[7], cupom.consumidor[8]);
    fprintf(m, "<c>Protocolo de Autorização: 1%02d%012d %s</c><l></l><gui></gui><l></l>", t.tm_year % 100, nnf, quando);
    fclose(m);
    i = imprimir(txt, tam);
    free(txt);
    if (!i)
        return 0;
    if (n_notas < MAX_NOTAS) {
        notas[n_notas].numero = nnf;
        memcpy(notas[n_notas].chave, chave, sizeof chave);
    }
    n_notas++;
    memset(&cupom, 0, sizeof cupom);
    return 1;
}

int tCFCancelar_NFCe_Quarodor(const char *nnf, const char *serie, const char *chave,
                              const char *protocolo, const char *justificativa)
{
    char sem_espacos[64];
    int i, j = 0, n = indice(S(nnf));
    (void)protocolo;
    (void)justificativa;
    for (i = 0; S(chave)[i] && j < 63; i++)
        if (chave[i] != ' ')
            sem_espacos[j++] = chave[i];
    sem_espacos[j] = 0;
    if (indice(S(serie)) != 1)
        return -1;
    for (i = 0; i < n_notas && i < MAX_NOTAS; i++) {
        if (notas[i].numero == n && !notas[i].cancelada && strcmp(notas[i].chave, sem_espacos) == 0) {
            notas[i].cancelada = 1;
            return 1;
        }
    }
    return -1;
}
