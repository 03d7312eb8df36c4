// Drives the gallery's video player (AxMediaPlayer) as frmGallery does. Where there is no ActiveX this runs the
// chain stand-in AxHost -> Windows Media Player stand-in -> connection point -> AxMediaPlayerEventMulticaster -> event.
// It shows a form: run it under xvfb-run.
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using MediaPlayer;
using Xunit;

namespace InteropTests
{
    public class AxMediaPlayerTests
    {
        [Fact]
        public void PlayingAFileRaisesPlayStateChange()
        {
            string path = Path.Combine(Path.GetTempPath(), "first steps.avi");
            var changes = new List<string>();
            using (var form = new Form())
            {
                // As frmGallery's InitializeComponent: New, BeginInit, add to a parent, set properties, EndInit.
                var player = new AxMediaPlayer.AxMediaPlayer();
                ((ISupportInitialize)player).BeginInit();
                form.Controls.Add(player);
                player.Name = "acVids";
                player.OcxState = null;
                player.Size = new System.Drawing.Size(438, 332);
                player.Visible = false;
                ((ISupportInitialize)player).EndInit();
                player.PlayStateChange += (sender, e) =>
                    changes.Add((sender == player) + ":" + (MPPlayStateConstants)e.oldState + "->" + (MPPlayStateConstants)e.newState);
                form.Show();

                // As frmGallery when a video is chosen.
                player.Visible = true;
                player.FileName = path;
                player.Play();

                Assert.Equal(new[] { "True:mpStopped->mpPlaying" }, changes);
                Assert.Equal(MPPlayStateConstants.mpPlaying, player.PlayState);
                Assert.Equal(path, player.FileName);
                Assert.Contains(player.Controls.Cast<Control>(), c => c.Visible && c.Text == "first steps.avi");
            }
        }
    }
}
