using System;
using System.Drawing;
using System.Windows.Forms;
using System.IO;                 // SaveFileDialog
using System.Diagnostics;        // Process (abrir carpetas)

public class ProgressDialog : Form
{
    // ====== Progreso superior ======
    private readonly ProgressBar bar;
    private readonly Label lblTop;     // fase + item actual
    private readonly Label lblMid;     // día + %
    private readonly Label lblBottom;  // insertadas SP + lote + chunks

    // ====== Log inferior ======
    private readonly RichTextBox rtb;

    // ====== Botonera ======
    private readonly Panel        bottom;
    private readonly Button       btnCopy;
    private readonly Button       btnSave;
    private readonly Button       btnOpenBackup;
    private readonly Button       btnOpenArchive;
    private readonly Button       btnOpenErrors;
    private readonly Button       btnClose;

    // ====== Estado interno ======
    private int totalPairs = 0;      // suma de todos los pares a procesar
    private bool _maxLocked = false; // evitamos que TotalPairs “crezca” la barra
    private int  _lastValue = 0;     // techo monótono de la barra
    private bool completed = false;

    // Rutas de carpetas para “Abrir …”
    private readonly string backupPath;
    private readonly string archivePath;
    private readonly string errorsPath;

    private int    _lastReadPairs;   // máximo de pares leídos reportado
    private double _lastFrac;        // máximo avance reportado

    public ProgressDialog(string backupPath = null, string archivePath = null, string errorsPath = null)
    {
        // Guardar rutas
        this.backupPath  = backupPath;
        this.archivePath = archivePath;
        this.errorsPath  = errorsPath;

        Text = "Procesando…";
        StartPosition = FormStartPosition.CenterParent;
        Size = new Size(880, 580);
        ShowIcon = false;
        MinimizeBox = false;
        KeyPreview = true;

        // ===== Barra de progreso y títulos =====
        bar = new ProgressBar
        {
            Dock = DockStyle.Top,
            Height = 22,
            Minimum = 0,
            Style = ProgressBarStyle.Continuous
        };

        lblTop = new Label
        {
            Dock = DockStyle.Top,
            Height = 22,
            Text = "Preparando…",
            TextAlign = ContentAlignment.MiddleLeft
        };

        lblMid = new Label
        {
            Dock = DockStyle.Top,
            Height = 18,
            Text = "",
            TextAlign = ContentAlignment.MiddleLeft
        };

        lblBottom = new Label
        {
            Dock = DockStyle.Top,
            Height = 18,
            Text = "",
            TextAlign = ContentAlignment.MiddleLeft
        };

        // ===== Log (inferior) =====
        rtb = new RichTextBox
        {
            Dock = DockStyle.Fill,
            ReadOnly = true,
            Font = new Font("Consolas", 9f),
            WordWrap = false
        };

        // ===== Panel de botones (inferior) =====
        bottom = new Panel
        {
            Dock = DockStyle.Bottom,
            Height = 46
        };

        btnCopy = new Button { Text = "Copiar log",     Width = 110, Height = 28, Left = 8,   Top = 8 };
        btnSave = new Button { Text = "Guardar log…",   Width = 120, Height = 28, Left = 126, Top = 8 };
        btnOpenBackup  = new Button { Text = "Abrir Archivos",  Width = 120, Height = 28, Left = 262, Top = 8 };
        btnOpenArchive = new Button { Text = "Abrir Archive",   Width = 110, Height = 28, Left = 388, Top = 8 };
        btnOpenErrors  = new Button { Text = "Abrir Errors",    Width = 110, Height = 28, Left = 504, Top = 8 };
        btnClose = new Button
        {
            Text = "Cerrar",
            Width = 110,
            Height = 28,
            Left = 620,
            Top = 8,
            Enabled = false
        };

        btnCopy.Click += (s, e) =>
        {
            // Clipboard access can throw when another process holds it; the failure is reported
            // instead of propagating.
            try { Clipboard.SetText(rtb.Text); }
            catch { MessageBox.Show("No se pudo copiar."); }
        };

        btnSave.Click += (s, e) =>
        {
            using (var sfd = new SaveFileDialog
            {
                Filter = "Texto|*.txt",
                FileName = "reproceso_" + DateTime.Now.ToString("yyyyMMdd_HHmmss") + ".txt"
            })
            {
                if (sfd.ShowDialog(this) == DialogResult.OK)
                    File.WriteAllText(sfd.FileName, rtb.Text);
            }
        };

        // Abrir rutas
        btnOpenBackup.Click += (s, e) =>
        {
            TryOpenFolder(backupPath, "Carpeta 'Archivos' no encontrada.");
        };

        btnOpenArchive.Click += (s, e) =>
        {
            TryOpenFolder(archivePath, "Carpeta 'Archive' no encontrada.");
        };

        btnOpenErrors.Click += (s, e) =>
        {
            TryOpenFolder(errorsPath, "Carpeta 'Errors' no encontrada.");
        };

        btnClose.Click += (s, e) =>
        {
            // While processing is not marked complete, closing asks for confirmation; answering No
            // leaves the dialog open.
            if (!completed)
            {
                var ok = MessageBox.Show(
                    this,
                    "Aún se está procesando. ¿Deseas cerrar de todos modos?",
                    "Confirmar",
                    MessageBoxButtons.YesNo,
                    MessageBoxIcon.Question);

                if (ok != DialogResult.Yes) return;
            }
            Close();
        };

        bottom.Controls.AddRange(new Control[] {
            btnCopy, btnSave, btnOpenBackup, btnOpenArchive, btnOpenErrors, btnClose
        });

        // ===== Orden de layout (de arriba hacia abajo) =====
        Controls.Add(rtb);             // Relleno (log grande)
        Controls.Add(bottom);          // Panel inferior con botones
        Controls.Add(lblBottom);       // Insertadas SP + lote (Top #3, más abajo del stack Top)
        Controls.Add(lblMid);          // Día * Porcentaje (Top #2)
        Controls.Add(lblTop);          // Paso/Item actual (Top #1)
        Controls.Add(bar);             // Barra arriba

        // Evitar parpadeo por re-dibujo
        SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer, true);

        // Cerrar con ESC si ya terminó
        KeyDown += (s, e) =>
        {
            if (e.KeyCode == Keys.Escape && btnClose.Enabled)
                Close();
        };
    }

    private void TryOpenFolder(string path, string notFoundMsg)
    {
        try
        {
            // Null, blank or non-existent paths show the given message instead of starting
            // Explorer.
            if (!string.IsNullOrWhiteSpace(path) && Directory.Exists(path))
            {
                Process.Start("explorer.exe", path);
            }
            else
            {
                MessageBox.Show(notFoundMsg, "Abrir carpeta", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }
        catch (Exception ex)
        {
            MessageBox.Show("No se pudo abrir la carpeta:\n" + ex.Message, "Abrir carpeta", MessageBoxButtons.OK, MessageBoxIcon.Error);
        }
    }

    // ========= API pública =========
    public void AppendLog(string msg)
    {
        // Reports can come from worker threads; BeginInvoke re-posts the call to the UI thread
        // without blocking the caller.
        if (this.InvokeRequired)
        {
            this.BeginInvoke(new Action<string>(AppendLog), msg);
            return;
        }
        // Null or empty messages are dropped after the thread hop, so MarkCompleted's
        // AppendLog("") adds no blank line.
        if (string.IsNullOrEmpty(msg)) return;

        rtb.AppendText(msg + Environment.NewLine);
        rtb.ScrollToCaret();
    }

    public void Report(ProgressEvent e)
    {
        if (this.InvokeRequired)
        {
            this.BeginInvoke(new Action<ProgressEvent>(Report), e);
            return;
        }
        if (e == null) return;

        // ========== 1) TOTAL DE PARES (primera vez) ==========
        // Bloqueamos Maximum de la barra con ese total y no lo cambiamos más.
        if (!_maxLocked && e.TotalPairs > 0)
        {
            totalPairs      = e.TotalPairs;
            bar.Minimum     = 0;
            // Math.Max keeps Maximum at least 1, since ProgressBar needs Maximum above Minimum for
            // a meaningful fraction.
            bar.Maximum     = Math.Max(1, totalPairs);  // evita 0
            // Si ya habíamos registrado más alto que el nuevo máximo, baja el techo al nuevo máximo
            _lastValue      = Math.Min(_lastValue, bar.Maximum);
            bar.Value       = Math.Min(bar.Maximum, _lastValue);
            _maxLocked      = true;
        }
        // ========== 2) PROGRESO MONÓTONO Y SUAVE ==========
        double stageW = (e.StageWeightPercent > 0 && e.StageWeightPercent < 100 ? e.StageWeightPercent : 40) / 100.0;

        // Los pares leídos nunca retroceden entre reportes
        if (e.ReadPairs > _lastReadPairs) _lastReadPairs = e.ReadPairs;

        // Avance de lectura (pares leídos)
        int totalForStage = (totalPairs > 0 ? totalPairs : e.TotalPairs); // total general para normalizar
        double fracPairs = (totalForStage > 0) ? Math.Min(1.0, (double)_lastReadPairs / totalForStage) : 0.0;

        // Avance de lotes del SP
        int totalChunks = (e.TotalChunks > 0 ? e.TotalChunks : 0);
        // DoneChunks is capped at TotalChunks, so a report with more done than total still shows
        // at most 100%.
        int doneChunks  = (e.DoneChunks  > 0 ? Math.Min(e.DoneChunks, totalChunks) : 0);
        double fracChunks = (totalChunks > 0) ? Math.Min(1.0, (double)doneChunks / totalChunks) : 0.0;

        // Mezcla ponderada
        double frac = stageW * fracPairs + (1.0 - stageW) * fracChunks;

        // Anti-stall: el avance nunca retrocede entre reportes
        if (frac < _lastFrac) frac = _lastFrac;
        if (frac > 1.0) frac = 1.0;

        _lastFrac = frac;

        // Ahora empujamos la barra en función de Minimum/Maximum ya fijados
        if (_maxLocked && totalPairs > 0)
        {
            int target = (int)Math.Round(frac * bar.Maximum);
            if (target < _lastValue) target = _lastValue; // nunca retrocede
            if (target > bar.Maximum) target = bar.Maximum;

            // Value is assigned only on change, which avoids repainting the bar on every report.
            if (target != _lastValue)
            {
                _lastValue = target;
                bar.Value  = _lastValue;
            }
        }

        // ========== 3) LÍNEAS DE INFO ==========
        // Arriba: fase + item actual
        string phaseTag = string.IsNullOrEmpty(e.Phase) ? "" : "[" + e.Phase + "] ";
        // Trim removes the trailing space of the phase tag when Message is null or empty.
        lblTop.Text = (phaseTag + e.Message).Trim();

        // Medio: Día | % | Pares — Archivados | Errors
        lblMid.Text = $"Día: {(e.Day.HasValue ? e.Day.Value.ToString("yyyy-MM-dd") : "-")} | " +
                      $"Progreso {_lastFrac:P0} | " +
                      $"Pares {Math.Min(_lastReadPairs, totalPairs > 0 ? totalPairs : _lastReadPairs)}/{(totalPairs > 0 ? totalPairs : 0)} | " +
                      $"Archivados: {e.ArchivedPairs} | Errors: {e.ErrorPairs}";

        // Inferior: Insertadas (SP) | Lote (headers/pf) | Chunks
        lblBottom.Text = $"Insertadas (SP): {e.InsertedInvoices} | " +
                         $"Lote: Headers={e.CurrentHeaders} PF={e.CurrentLines} | " +
                         $"Chunks: {doneChunks}/{totalChunks}";
    }

    public void MarkCompleted(ProgressEvent finalSummary = null)
    {
        if (this.InvokeRequired)
        {
            this.BeginInvoke(new Action<ProgressEvent>(MarkCompleted), finalSummary);
            return;
        }

        // completed lets Close skip the confirmation; enabling the button also enables closing
        // with Escape.
        completed = true;
        btnClose.Enabled = true;

        this.Text = "Proceso completado";

        // Aseguramos que al finalizar quede al 100% (si estaba bloqueado por TotalPairs)
        if (_maxLocked && totalPairs > 0)
        {
            _lastValue = bar.Maximum;
            bar.Value  = bar.Maximum;
        }

        // Bloque final en el log (opcional)
        if (finalSummary != null)
        {
            AppendLog("");
            AppendLog("===== RESUMEN FINAL =====");
            AppendLog("Pares totales:    " + finalSummary.TotalPairs);
            AppendLog("Archivados:       " + finalSummary.ArchivedPairs);
            AppendLog("Errors:           " + finalSummary.ErrorPairs);
            AppendLog("Insertadas (SP):  " + finalSummary.InsertedInvoices);
            AppendLog("=========================");
        }
    }
}

// Clase de mensaje de progreso
public sealed class ProgressEvent
{
    public string   Message         { get; set; }
    public DateTime? Day             { get; set; }
    public int      TotalPairs      { get; set; }
    public int      ProcessedPairs  { get; set; }
    public int      ArchivedPairs   { get; set; }
    public int      ErrorPairs      { get; set; }
    public int      InsertedInvoices{ get; set; }
    public int      CurrentHeaders  { get; set; }
    public int      CurrentLines    { get; set; }
    public string   Phase           { get; set; }
    public int      ProgressValue   { get; set; }
    public int      ReadPairs       { get; set; }
    public int      TotalChunks     { get; set; }
    public int      DoneChunks      { get; set; }
    public int      StageWeightPercent { get; set; }
}
