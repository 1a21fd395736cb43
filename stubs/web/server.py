#!/usr/bin/env python3
"""Stand-in for the web services SolreRel calls, on 127.0.0.1 (Python 3 standard library only):

- the licence and version API under DS_CONEX.url (UrlWeb in ModulePrincipal):
    GET  /GuardarLicencia?...            always refuses (ValidarLicenciaWEB, VerificarSerial)
    GET  /BuscarVersion?codsistema=1     the version held in the data file version.txt
    GET  /descargas/ActualizadorSolreRel.exe   the updater download (a small file)
- the exchange-rate service of frmActualizarPrecios' BCV button:
    GET  /getTasaBCVWs                   the rates held in the data file tasas.json
- the Telegram Bot API of TelegramHelper:
    POST /bot<token>/sendMessage         records each message in the data file telegram.jsonl

Data files live in the folder named by SOLREREL_WEB_DATA, or in data/ beside this script.
See README.md. Usage: server.py [port]   (default: SOLREREL_WEB_PORT, else 8089)
"""
import json
import os
import sys
import threading
from datetime import datetime
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import parse_qs, urlsplit

HERE = os.path.dirname(os.path.abspath(__file__))
DATA = os.environ.get("SOLREREL_WEB_DATA") or os.path.join(HERE, "data")
DEFAULT_VERSION = "8.0.2.8"
LOCK = threading.Lock()

# The licence API's refusal: Error true (ValidarLicenciaWEB compares its text with "True",
# VerificarSerial reads it as a Boolean and then takes Canal), with no dates and inactive.
REFUSAL = [{
    "Error": True,
    "ErrorMensaje": "Licencia no registrada para este serial.",
    "Canal": "",
    "empresa": "",
    "fecha_act": "",
    "fecha_venc": "",
    "inactivo": "1",
}]

# A small stand-in for the updater executable: not a program, just bytes to download.
UPDATER = b"MZ SolreRel updater stand-in (stubs/web): no program here.\r\n"


def data_path(name):
    return os.path.join(DATA, name)


def append_record(name, record):
    """Appends one JSON line to a data file (the request log of a service)."""
    os.makedirs(DATA, exist_ok=True)
    with LOCK, open(data_path(name), "a", encoding="utf-8") as f:
        f.write(json.dumps(record, ensure_ascii=False) + "\n")


def read_version():
    try:
        with open(data_path("version.txt"), encoding="utf-8") as f:
            v = f.read().strip()
            return v or DEFAULT_VERSION
    except OSError:
        return DEFAULT_VERSION


def read_rates():
    """tasas.json: {"USD": 41.25, "EUR": 44.8, ...}; None when there is no such file."""
    try:
        with open(data_path("tasas.json"), encoding="utf-8") as f:
            rates = json.load(f)
    except (OSError, ValueError):
        return None
    return {str(k).upper(): float(v) for k, v in rates.items()}


def bcv_answer():
    """The reply frmActualizarPrecios.cmdBcv_Click reads: its first property is the status
    (COD_000 on success), the second a message, the third the list of currencies, each with
    "codigo" and a "compra" object whose last property is the rate. Without a rate file the
    status is an error and the third property is the text the form shows."""
    rates = read_rates()
    if not rates:
        return {"codigo_respuesta": "COD_001",
                "mensaje_respuesta": "Sin tasa publicada",
                "detalle": "El servicio no tiene una tasa publicada para hoy."}
    monedas = [{"codigo": code, "compra": {"tasa": rate}} for code, rate in rates.items()]
    return {"codigo_respuesta": "COD_000",
            "mensaje_respuesta": "Consulta exitosa",
            "monedas": monedas}


class Handler(BaseHTTPRequestHandler):
    server_version = "SolreRelWebStandIn/1.0"

    def log_message(self, fmt, *args):
        sys.stderr.write("%s %s\n" % (datetime.now().strftime("%H:%M:%S"), fmt % args))

    def send_json(self, obj, status=200):
        # The callers read only the first line of the body, so the JSON stays on one line.
        body = (json.dumps(obj, ensure_ascii=False) + "\n").encode("utf-8")
        self.send_response(status)
        self.send_header("Content-Type", "application/json; charset=utf-8")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)

    def send_bytes(self, data, ctype):
        self.send_response(200)
        self.send_header("Content-Type", ctype)
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)

    def read_form(self):
        length = int(self.headers.get("Content-Length") or 0)
        raw = self.rfile.read(length).decode("utf-8") if length else ""
        return {k: v[-1] for k, v in parse_qs(raw, keep_blank_values=True).items()}

    def route(self):
        url = urlsplit(self.path)
        path = url.path
        query = {k: v[-1] for k, v in parse_qs(url.query, keep_blank_values=True).items()}
        name = path.rstrip("/").rsplit("/", 1)[-1]

        if name == "GuardarLicencia":
            append_record("licencias.jsonl", {"time": datetime.now().isoformat(timespec="seconds"), **query})
            return self.send_json(REFUSAL)
        if name == "BuscarVersion":
            return self.send_json([{"version": read_version(), "codsistema": query.get("codsistema", "")}])
        if path.endswith("/descargas/ActualizadorSolreRel.exe"):
            try:
                with open(data_path("ActualizadorSolreRel.exe"), "rb") as f:
                    data = f.read()
            except OSError:
                data = UPDATER
            return self.send_bytes(data, "application/octet-stream")
        if name == "getTasaBCVWs":
            return self.send_json(bcv_answer())
        if name == "sendMessage" and "/bot" in path:
            token = path.split("/bot", 1)[1].rsplit("/", 1)[0]
            form = self.read_form()
            if not form.get("chat_id") or "text" not in form:
                return self.send_json({"ok": False, "error_code": 400,
                                       "description": "Bad Request: chat_id and text are required"}, 400)
            with LOCK:
                seq = Handler.message_id = getattr(Handler, "message_id", 0) + 1
            append_record("telegram.jsonl", {"time": datetime.now().isoformat(timespec="seconds"),
                                              "token": token, "chat_id": form["chat_id"],
                                              "text": form["text"], "parse_mode": form.get("parse_mode", "")})
            return self.send_json({"ok": True, "result": {"message_id": seq, "chat": {"id": form["chat_id"]},
                                                          "text": form["text"]}})
        return self.send_json({"error": "not found", "path": path}, 404)

    do_GET = do_POST = route


def main():
    port = int(sys.argv[1]) if len(sys.argv) > 1 else int(os.environ.get("SOLREREL_WEB_PORT") or 8089)
    os.makedirs(DATA, exist_ok=True)
    httpd = ThreadingHTTPServer(("127.0.0.1", port), Handler)
    print("web stand-in listening on http://127.0.0.1:%d/ (data: %s)" % (port, DATA), flush=True)
    httpd.serve_forever()


if __name__ == "__main__":
    main()
