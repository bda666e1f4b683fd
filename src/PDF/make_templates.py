#!/usr/bin/env python3
# Makes the print templates PDF\<name>.pdf that PrintFrm fills, and the blank Help documents
# Instructions\Ins<item text>.pdf. Run from anywhere: python3 src/PDF/make_templates.py
# Each template is one blank Letter page (the form art is a placeholder: only a title and the
# field names are drawn) with one text field per name the fill routines set, so that iTextSharp
# can fill and flatten it. The names are read from the program's own source:
#   recordPDF (PrintFrm.4.vb)        records a sheet for each copy name: fields "", _1, _2
#   PDF_W2 / PDF_34UP (PrintFrm.9.vb) the W-2 field lists
#   PDF_FromDB (PrintFrm.4.vb)        the computed names, beside every column caption, which are
#                                     the TextBoxes of Frame1 on the Frm<code> entry screen
import glob, math, os, re, zlib

HERE = os.path.dirname(os.path.abspath(__file__))
SRC = os.path.dirname(HERE)


def read(name):
    with open(os.path.join(SRC, name), encoding="utf-8-sig", errors="replace") as f:
        return f.read()


def between(text, start, end):
    i = text.index(start)
    return text[i:text.index(end, i)]


# --- names from the source -------------------------------------------------------------------
p4 = read("PrintFrm.4.vb")
slots = {}
for n, branch in enumerate(re.findall(r"If (namepdf = .*?) Then", between(p4, "Function recordPDF", "End Function")), 1):
    for name in re.findall(r'namepdf = "([^"]+)"', branch):
        slots.setdefault(name, n)

p9 = read("PrintFrm.9.vb")
w2_fields = re.findall(r'SetField\("(\w+)" & TextPage', between(p9, "Sub PDF_W2", "End Sub"))
up_fields = re.findall(r'SetField\("(\w+)" & TextPage', between(p9, "Sub PDF_34UP", "End Sub"))
fromdb = between(p4, "Sub PDF_FromDB", "End Sub")
computed = [n for n in re.findall(r'SetField\("(\w+)" & index_', fromdb)]
c1096 = re.findall(r'SetField\("(C\w+)", check\)', fromdb)

HIDDEN = {"IDFILER", "IDFORM", "IDRECIPIENT", "EFILE", "Efile", "sent"}
frame1 = {}
declared = {}
for path in glob.glob(os.path.join(SRC, "*.vb")):
    text = open(path, encoding="utf-8-sig", errors="replace").read()
    m = re.search(r"Partial (?:Public )?Class (Frm\w+)", text)
    if not m:
        continue
    cls = m.group(1)
    declared.setdefault(cls, set()).update(re.findall(r"WithEvents (\w+) As System\.Windows\.Forms\.TextBox\b", text))
    frame1.setdefault(cls, []).extend(re.findall(r"Me\.Frame1\.Controls\.Add\(Me\.(\w+)\)", text))

# Entry screens missing from the source: the columns their tables have (e-file and print readers).
COMMON = ["FilerName", "FilerStreetAddress", "FilerStreetAddress1", "FilerCityStateZipcode", "FilerTelephone",
          "FilerIdentificationNumber", "RecipientSocialSecurityNumber", "RecipientName", "RecipientName1",
          "RecipientStreetAddress", "RecipientCityStateZipcode", "AccountNumber", "Corrected", "Void"]
NO_SCREEN = {
    "1097BTC": "IssuerOfBondOrItsAgent AnEntity BondIssueDate MaturityDate CUSIPNo Code BondIssuerEIN BondIssuerName StatedPrincipal AllowanceDateCredit4a AllowanceDateCredit4b AllowanceDateCredit4c AllowanceDateCredit4d",
    "1098C": "DoneeCertifies DoneeCertifies1 DoneeCertifies2 DoneeCertifies3 MakeModelAndYearVehicle VehicleOtherIdentificationNumber YYYY MM DD Yes No IfCheck UnderTheLaw YYYYS MMS DDS DescribeTheGoodAndServices GrossProceeds ValueGoodAndServicesProvided",
    "1098E": "OriginationFeesAndOrCapitalizedInterest StudentLoanInterestReceivedByLender",
    "1099B": "TinNot GrossProceeds GrossProceedsLess YYYY MM DD CusipNo NoOfSharesExchanged ClassesOfStockExchanged StockBonds Bartering FederalIncomeTaxWithheld Profit UnrealizedProfitOpenContractsLastYear UnrealizedProfitOpenContractsNowYear AggregateProfit",
    "1099C": "CheckForBankruptcy YYYY MM DD DebtDescription Yes No AmountOfDebtCanceled InterestIfIncludedInBox2 FairMarketValueOfProperty",
    "1099Q": "TrusteeToTrusteeRollover CheckPrivate State State1 DesignatedBeneficiary GrossDistribution Earnings Basis",
}


def form_fields(code):
    cls = "Frm" + code
    if cls in frame1:
        names = [n for n in frame1[cls] if n in declared[cls]]
    else:
        names = COMMON + NO_SCREEN[code].split()
    if code == "1096":
        names += c1096
    extra = [n for n in computed if code == "1097BTC" or n not in ("BondIssueDate", "MaturityDate")]
    out = []
    for n in names + extra:
        if n not in HIDDEN and n not in out:
            out.append(n)
    return out


# --- the copies each form offers (Enable_copy, ObjFrm.11.vb) ---------------------------------
ABC = ["CA", "CB", "CC"]
COPIES = {"W2": ["CA", "CB", "CC", "CD", "C1", "C2"], "W2G": ["CA", "CB", "CC", "CD", "C1", "C2"],
          "1099R": ["CA", "CB", "CC", "CD", "C1", "C2"], "3921": ["CA", "CB", "CC", "CD"],
          "1099MISC": ["CA", "CB", "CC", "C1", "C2"], "W3": ["CA"], "1096": ["CA"], "8935T": ["CA"]}
for code in ("1097BTC 1098 1098C 1098E 1098T 1099A 1099B 1099C 1099CAP 1099DIV 1099G 1099H 1099INT "
             "1099LTC 1099OID 1099PATR 1099Q 1099S 1099SA 3922 5498 5498ESA 5498SA 8935").split():
    COPIES[code] = ABC

templates = {}   # name -> (title, [field names per slot])
for code, copies in COPIES.items():
    for c in copies:
        name = code + "_" + c
        n = slots.get(name, 1)
        base = w2_fields if code == "W2" else form_fields(code)
        templates[name] = ("Form %s  Copy %s" % (code, c[1]), [[f + ("_%d" % s if s else "") for f in base] for s in range(n)])
for n, name in ((3, "W2_3UP"), (4, "W2_4UP")):
    templates[name] = ("Form W2  %dUP" % n, [[f + ("_%d" % s if s else "") for f in up_fields] for s in range(n)])
for name, title in (("3UP-W2", "Form W2  3UP"), ("4UP-W2", "Form W2  4UP"), ("Blank", "")):
    templates[name] = (title, [])


# --- a small PDF writer: one page, text fields, compressed object stream -------------------
def esc(s):
    return s.replace("\\", "\\\\").replace("(", "\\(").replace(")", "\\)")


def write_pdf(path, title, slot_fields):
    W, H, M = 612, 792, 36
    content = []
    widgets = []
    if title:
        content.append("BT /Helv 11 Tf %d %d Td (%s) Tj ET" % (M, H - M, esc(title)))
    n = len(slot_fields)
    band = (H - 2 * M - 16) / max(n, 1)
    for s, names in enumerate(slot_fields):
        top = H - M - 16 - s * band
        if n > 1:
            content.append("0.6 G %d %.1f m %d %.1f l S 0 G" % (M, top, W - M, top))
        cols = 3 if n == 1 else 4
        rows = max(1, math.ceil(len(names) / cols))
        rowh = min(20.0, (band - 6) / rows)
        colw = (W - 2 * M) / cols
        for i, f in enumerate(names):
            x = M + (i // rows) * colw
            y = top - 4 - (i % rows + 1) * rowh
            label = max(3.0, rowh * 0.28)
            content.append("BT 0.5 g /Helv %.1f Tf %.1f %.1f Td (%s) Tj ET" % (label, x, y + rowh * 0.62, esc(f)))
            widgets.append((f, [x, y, x + colw - 6, y + rowh * 0.6], max(3.0, rowh * 0.45)))
    stream = zlib.compress("\n".join(content).encode("latin-1"))
    # objects: 1 catalog, 2 pages, 3 page, 4 font, 5 acroform, 6 content, 7.. widgets
    objs = {1: "<</Type/Catalog/Pages 2 0 R/AcroForm 5 0 R>>",
            2: "<</Type/Pages/Kids[3 0 R]/Count 1>>",
            4: "<</Type/Font/Subtype/Type1/BaseFont/Helvetica/Encoding/WinAnsiEncoding>>"}
    refs = " ".join("%d 0 R" % (9 + i) for i in range(len(widgets)))
    objs[3] = "<</Type/Page/Parent 2 0 R/MediaBox[0 0 %d %d]/Resources<</Font<</Helv 4 0 R>>>>/Contents 6 0 R/Annots[%s]>>" % (W, H, refs)
    objs[5] = "<</Fields[%s]/DR<</Font<</Helv 4 0 R>>>>/DA(/Helv 0 Tf 0 g)>>" % refs
    for i, (f, r, size) in enumerate(widgets):
        objs[9 + i] = "<</Type/Annot/Subtype/Widget/FT/Tx/F 4/P 3 0 R/T(%s)/Rect[%s]/DA(/Helv %.1f Tf 0 g)>>" % (
            esc(f), " ".join("%.1f" % v for v in r), size)
    packed = sorted(objs)
    head, body = [], b""
    for num in packed:
        head.append("%d %d" % (num, len(body)))
        body += objs[num].encode("latin-1") + b"\n"
    first = (" ".join(head) + "\n").encode("latin-1")
    objstm = zlib.compress(first + body)
    out = b"%PDF-1.5\n%\xe2\xe3\xcf\xd3\n"
    offsets = {}
    offsets[6] = len(out)
    out += b"6 0 obj\n<</Length %d/Filter/FlateDecode>>stream\n" % len(stream) + stream + b"\nendstream\nendobj\n"
    offsets[7] = len(out)
    out += b"7 0 obj\n<</Type/ObjStm/N %d/First %d/Length %d/Filter/FlateDecode>>stream\n" % (
        len(packed), len(first), len(objstm)) + objstm + b"\nendstream\nendobj\n"
    size = max(packed + [8]) + 1
    rows = []
    for num in range(size):
        if num == 0:
            rows.append(bytes([0]) + (0).to_bytes(4, "big") + (0xFFFF).to_bytes(2, "big"))
        elif num in offsets or num == 8:
            rows.append(bytes([1]) + offsets.get(num, len(out)).to_bytes(4, "big") + (0).to_bytes(2, "big"))
        else:
            rows.append(bytes([2]) + (7).to_bytes(4, "big") + packed.index(num).to_bytes(2, "big"))
    xref = zlib.compress(b"".join(rows))
    xpos = len(out)
    out += b"8 0 obj\n<</Type/XRef/Size %d/W[1 4 2]/Root 1 0 R/Length %d/Filter/FlateDecode>>stream\n" % (
        size, len(xref)) + xref + b"\nendstream\nendobj\nstartxref\n%d\n%%%%EOF\n" % xpos
    with open(path, "wb") as f:
        f.write(out)


for name, (title, fields) in sorted(templates.items()):
    write_pdf(os.path.join(HERE, name + ".pdf"), title, fields)

# Help > Instruction items (FormMain.Designer.vb): ObjFrm.ViewInstruction opens Ins<item text>.pdf.
ins = os.path.join(SRC, "Instructions")
os.makedirs(ins, exist_ok=True)
designer = read("FormMain.Designer.vb")
for item in re.findall(r'Me\.(?:Ins(?!truction)\w+|Publication\w+)\.Text = "([^"]+)"', designer):
    write_pdf(os.path.join(ins, "Ins" + item + ".pdf"), "Instructions " + item, [])
print(len(templates), "templates")
